<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuickSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuickSetup))
        Me.btn_pro_35 = New System.Windows.Forms.Button
        Me.btn_pro_30 = New System.Windows.Forms.Button
        Me.btn_pro_25 = New System.Windows.Forms.Button
        Me.btn_pro_20 = New System.Windows.Forms.Button
        Me.btn_pro_15 = New System.Windows.Forms.Button
        Me.btn_pro_10 = New System.Windows.Forms.Button
        Me.btn_pro_5 = New System.Windows.Forms.Button
        Me.btn_pro_34 = New System.Windows.Forms.Button
        Me.btn_pro_33 = New System.Windows.Forms.Button
        Me.btn_pro_32 = New System.Windows.Forms.Button
        Me.btn_pro_31 = New System.Windows.Forms.Button
        Me.btn_pro_29 = New System.Windows.Forms.Button
        Me.btn_pro_28 = New System.Windows.Forms.Button
        Me.btn_pro_27 = New System.Windows.Forms.Button
        Me.btn_pro_26 = New System.Windows.Forms.Button
        Me.btn_pro_24 = New System.Windows.Forms.Button
        Me.btn_pro_23 = New System.Windows.Forms.Button
        Me.btn_pro_22 = New System.Windows.Forms.Button
        Me.btn_pro_21 = New System.Windows.Forms.Button
        Me.btn_pro_19 = New System.Windows.Forms.Button
        Me.btn_pro_18 = New System.Windows.Forms.Button
        Me.btn_pro_17 = New System.Windows.Forms.Button
        Me.btn_pro_16 = New System.Windows.Forms.Button
        Me.btn_pro_14 = New System.Windows.Forms.Button
        Me.btn_pro_13 = New System.Windows.Forms.Button
        Me.btn_pro_12 = New System.Windows.Forms.Button
        Me.btn_pro_11 = New System.Windows.Forms.Button
        Me.btn_pro_9 = New System.Windows.Forms.Button
        Me.btn_pro_8 = New System.Windows.Forms.Button
        Me.btn_pro_7 = New System.Windows.Forms.Button
        Me.btn_pro_6 = New System.Windows.Forms.Button
        Me.btn_pro_4 = New System.Windows.Forms.Button
        Me.btn_pro_3 = New System.Windows.Forms.Button
        Me.btn_pro_2 = New System.Windows.Forms.Button
        Me.btn_pro_1 = New System.Windows.Forms.Button
        Me.btn_cat_2 = New System.Windows.Forms.Button
        Me.btn_cat_6 = New System.Windows.Forms.Button
        Me.btn_cat_4 = New System.Windows.Forms.Button
        Me.btn_cat_5 = New System.Windows.Forms.Button
        Me.btn_cat_3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btn_up = New System.Windows.Forms.Button
        Me.btnFirstPage = New System.Windows.Forms.Button
        Me.btnNextPage = New System.Windows.Forms.Button
        Me.btn_down = New System.Windows.Forms.Button
        Me.btn_cat_1 = New System.Windows.Forms.Button
        Me.lnkRename_cat_2 = New System.Windows.Forms.LinkLabel
        Me.lnkRename_cat_4 = New System.Windows.Forms.LinkLabel
        Me.lnkRename_cat_5 = New System.Windows.Forms.LinkLabel
        Me.lnkRename_cat_6 = New System.Windows.Forms.LinkLabel
        Me.btnSort = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnSwap = New System.Windows.Forms.Button
        Me.lblSwap = New System.Windows.Forms.Label
        Me.lnkRename_cat_3 = New System.Windows.Forms.LinkLabel
        Me.lnkRename_cat_1 = New System.Windows.Forms.LinkLabel
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_pro_35
        '
        Me.btn_pro_35.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_35.FlatAppearance.BorderSize = 0
        Me.btn_pro_35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_35.ForeColor = System.Drawing.Color.White
        Me.btn_pro_35.Location = New System.Drawing.Point(736, 408)
        Me.btn_pro_35.Name = "btn_pro_35"
        Me.btn_pro_35.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_35.TabIndex = 831
        Me.btn_pro_35.UseVisualStyleBackColor = False
        '
        'btn_pro_30
        '
        Me.btn_pro_30.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_30.FlatAppearance.BorderSize = 0
        Me.btn_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_30.ForeColor = System.Drawing.Color.White
        Me.btn_pro_30.Location = New System.Drawing.Point(736, 346)
        Me.btn_pro_30.Name = "btn_pro_30"
        Me.btn_pro_30.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_30.TabIndex = 830
        Me.btn_pro_30.UseVisualStyleBackColor = False
        '
        'btn_pro_25
        '
        Me.btn_pro_25.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_25.FlatAppearance.BorderSize = 0
        Me.btn_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_25.ForeColor = System.Drawing.Color.White
        Me.btn_pro_25.Location = New System.Drawing.Point(736, 284)
        Me.btn_pro_25.Name = "btn_pro_25"
        Me.btn_pro_25.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_25.TabIndex = 829
        Me.btn_pro_25.UseVisualStyleBackColor = False
        '
        'btn_pro_20
        '
        Me.btn_pro_20.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_20.FlatAppearance.BorderSize = 0
        Me.btn_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_20.ForeColor = System.Drawing.Color.White
        Me.btn_pro_20.Location = New System.Drawing.Point(736, 222)
        Me.btn_pro_20.Name = "btn_pro_20"
        Me.btn_pro_20.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_20.TabIndex = 828
        Me.btn_pro_20.UseVisualStyleBackColor = False
        '
        'btn_pro_15
        '
        Me.btn_pro_15.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_15.FlatAppearance.BorderSize = 0
        Me.btn_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_15.ForeColor = System.Drawing.Color.White
        Me.btn_pro_15.Location = New System.Drawing.Point(736, 160)
        Me.btn_pro_15.Name = "btn_pro_15"
        Me.btn_pro_15.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_15.TabIndex = 827
        Me.btn_pro_15.UseVisualStyleBackColor = False
        '
        'btn_pro_10
        '
        Me.btn_pro_10.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_10.FlatAppearance.BorderSize = 0
        Me.btn_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_10.ForeColor = System.Drawing.Color.White
        Me.btn_pro_10.Location = New System.Drawing.Point(736, 98)
        Me.btn_pro_10.Name = "btn_pro_10"
        Me.btn_pro_10.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_10.TabIndex = 826
        Me.btn_pro_10.UseVisualStyleBackColor = False
        '
        'btn_pro_5
        '
        Me.btn_pro_5.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_5.FlatAppearance.BorderSize = 0
        Me.btn_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_5.ForeColor = System.Drawing.Color.White
        Me.btn_pro_5.Location = New System.Drawing.Point(736, 36)
        Me.btn_pro_5.Name = "btn_pro_5"
        Me.btn_pro_5.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_5.TabIndex = 825
        Me.btn_pro_5.UseVisualStyleBackColor = False
        '
        'btn_pro_34
        '
        Me.btn_pro_34.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_34.FlatAppearance.BorderSize = 0
        Me.btn_pro_34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_34.ForeColor = System.Drawing.Color.White
        Me.btn_pro_34.Location = New System.Drawing.Point(624, 408)
        Me.btn_pro_34.Name = "btn_pro_34"
        Me.btn_pro_34.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_34.TabIndex = 824
        Me.btn_pro_34.UseVisualStyleBackColor = False
        '
        'btn_pro_33
        '
        Me.btn_pro_33.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_33.FlatAppearance.BorderSize = 0
        Me.btn_pro_33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_33.ForeColor = System.Drawing.Color.White
        Me.btn_pro_33.Location = New System.Drawing.Point(512, 408)
        Me.btn_pro_33.Name = "btn_pro_33"
        Me.btn_pro_33.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_33.TabIndex = 823
        Me.btn_pro_33.UseVisualStyleBackColor = False
        '
        'btn_pro_32
        '
        Me.btn_pro_32.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_32.FlatAppearance.BorderSize = 0
        Me.btn_pro_32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_32.ForeColor = System.Drawing.Color.White
        Me.btn_pro_32.Location = New System.Drawing.Point(400, 408)
        Me.btn_pro_32.Name = "btn_pro_32"
        Me.btn_pro_32.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_32.TabIndex = 822
        Me.btn_pro_32.UseVisualStyleBackColor = False
        '
        'btn_pro_31
        '
        Me.btn_pro_31.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_31.FlatAppearance.BorderSize = 0
        Me.btn_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_31.ForeColor = System.Drawing.Color.White
        Me.btn_pro_31.Location = New System.Drawing.Point(289, 408)
        Me.btn_pro_31.Name = "btn_pro_31"
        Me.btn_pro_31.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_31.TabIndex = 821
        Me.btn_pro_31.UseVisualStyleBackColor = False
        '
        'btn_pro_29
        '
        Me.btn_pro_29.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_29.FlatAppearance.BorderSize = 0
        Me.btn_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_29.ForeColor = System.Drawing.Color.White
        Me.btn_pro_29.Location = New System.Drawing.Point(624, 346)
        Me.btn_pro_29.Name = "btn_pro_29"
        Me.btn_pro_29.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_29.TabIndex = 820
        Me.btn_pro_29.UseVisualStyleBackColor = False
        '
        'btn_pro_28
        '
        Me.btn_pro_28.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_28.FlatAppearance.BorderSize = 0
        Me.btn_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_28.ForeColor = System.Drawing.Color.White
        Me.btn_pro_28.Location = New System.Drawing.Point(512, 346)
        Me.btn_pro_28.Name = "btn_pro_28"
        Me.btn_pro_28.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_28.TabIndex = 819
        Me.btn_pro_28.UseVisualStyleBackColor = False
        '
        'btn_pro_27
        '
        Me.btn_pro_27.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_27.FlatAppearance.BorderSize = 0
        Me.btn_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_27.ForeColor = System.Drawing.Color.White
        Me.btn_pro_27.Location = New System.Drawing.Point(400, 346)
        Me.btn_pro_27.Name = "btn_pro_27"
        Me.btn_pro_27.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_27.TabIndex = 818
        Me.btn_pro_27.UseVisualStyleBackColor = False
        '
        'btn_pro_26
        '
        Me.btn_pro_26.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_26.FlatAppearance.BorderSize = 0
        Me.btn_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_26.ForeColor = System.Drawing.Color.White
        Me.btn_pro_26.Location = New System.Drawing.Point(289, 346)
        Me.btn_pro_26.Name = "btn_pro_26"
        Me.btn_pro_26.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_26.TabIndex = 817
        Me.btn_pro_26.UseVisualStyleBackColor = False
        '
        'btn_pro_24
        '
        Me.btn_pro_24.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_24.FlatAppearance.BorderSize = 0
        Me.btn_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_24.ForeColor = System.Drawing.Color.White
        Me.btn_pro_24.Location = New System.Drawing.Point(624, 284)
        Me.btn_pro_24.Name = "btn_pro_24"
        Me.btn_pro_24.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_24.TabIndex = 816
        Me.btn_pro_24.UseVisualStyleBackColor = False
        '
        'btn_pro_23
        '
        Me.btn_pro_23.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_23.FlatAppearance.BorderSize = 0
        Me.btn_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_23.ForeColor = System.Drawing.Color.White
        Me.btn_pro_23.Location = New System.Drawing.Point(512, 284)
        Me.btn_pro_23.Name = "btn_pro_23"
        Me.btn_pro_23.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_23.TabIndex = 815
        Me.btn_pro_23.UseVisualStyleBackColor = False
        '
        'btn_pro_22
        '
        Me.btn_pro_22.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_22.FlatAppearance.BorderSize = 0
        Me.btn_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_22.ForeColor = System.Drawing.Color.White
        Me.btn_pro_22.Location = New System.Drawing.Point(400, 284)
        Me.btn_pro_22.Name = "btn_pro_22"
        Me.btn_pro_22.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_22.TabIndex = 814
        Me.btn_pro_22.UseVisualStyleBackColor = False
        '
        'btn_pro_21
        '
        Me.btn_pro_21.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_21.FlatAppearance.BorderSize = 0
        Me.btn_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_21.ForeColor = System.Drawing.Color.White
        Me.btn_pro_21.Location = New System.Drawing.Point(289, 284)
        Me.btn_pro_21.Name = "btn_pro_21"
        Me.btn_pro_21.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_21.TabIndex = 813
        Me.btn_pro_21.UseVisualStyleBackColor = False
        '
        'btn_pro_19
        '
        Me.btn_pro_19.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_19.FlatAppearance.BorderSize = 0
        Me.btn_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_19.ForeColor = System.Drawing.Color.White
        Me.btn_pro_19.Location = New System.Drawing.Point(624, 222)
        Me.btn_pro_19.Name = "btn_pro_19"
        Me.btn_pro_19.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_19.TabIndex = 812
        Me.btn_pro_19.UseVisualStyleBackColor = False
        '
        'btn_pro_18
        '
        Me.btn_pro_18.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_18.FlatAppearance.BorderSize = 0
        Me.btn_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_18.ForeColor = System.Drawing.Color.White
        Me.btn_pro_18.Location = New System.Drawing.Point(512, 222)
        Me.btn_pro_18.Name = "btn_pro_18"
        Me.btn_pro_18.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_18.TabIndex = 811
        Me.btn_pro_18.UseVisualStyleBackColor = False
        '
        'btn_pro_17
        '
        Me.btn_pro_17.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_17.FlatAppearance.BorderSize = 0
        Me.btn_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_17.ForeColor = System.Drawing.Color.White
        Me.btn_pro_17.Location = New System.Drawing.Point(400, 222)
        Me.btn_pro_17.Name = "btn_pro_17"
        Me.btn_pro_17.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_17.TabIndex = 810
        Me.btn_pro_17.UseVisualStyleBackColor = False
        '
        'btn_pro_16
        '
        Me.btn_pro_16.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_16.FlatAppearance.BorderSize = 0
        Me.btn_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_16.ForeColor = System.Drawing.Color.White
        Me.btn_pro_16.Location = New System.Drawing.Point(289, 222)
        Me.btn_pro_16.Name = "btn_pro_16"
        Me.btn_pro_16.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_16.TabIndex = 809
        Me.btn_pro_16.UseVisualStyleBackColor = False
        '
        'btn_pro_14
        '
        Me.btn_pro_14.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_14.FlatAppearance.BorderSize = 0
        Me.btn_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_14.ForeColor = System.Drawing.Color.White
        Me.btn_pro_14.Location = New System.Drawing.Point(624, 160)
        Me.btn_pro_14.Name = "btn_pro_14"
        Me.btn_pro_14.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_14.TabIndex = 808
        Me.btn_pro_14.UseVisualStyleBackColor = False
        '
        'btn_pro_13
        '
        Me.btn_pro_13.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_13.FlatAppearance.BorderSize = 0
        Me.btn_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_13.ForeColor = System.Drawing.Color.White
        Me.btn_pro_13.Location = New System.Drawing.Point(512, 160)
        Me.btn_pro_13.Name = "btn_pro_13"
        Me.btn_pro_13.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_13.TabIndex = 807
        Me.btn_pro_13.UseVisualStyleBackColor = False
        '
        'btn_pro_12
        '
        Me.btn_pro_12.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_12.FlatAppearance.BorderSize = 0
        Me.btn_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_12.ForeColor = System.Drawing.Color.White
        Me.btn_pro_12.Location = New System.Drawing.Point(400, 160)
        Me.btn_pro_12.Name = "btn_pro_12"
        Me.btn_pro_12.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_12.TabIndex = 806
        Me.btn_pro_12.UseVisualStyleBackColor = False
        '
        'btn_pro_11
        '
        Me.btn_pro_11.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_11.FlatAppearance.BorderSize = 0
        Me.btn_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_11.ForeColor = System.Drawing.Color.White
        Me.btn_pro_11.Location = New System.Drawing.Point(289, 160)
        Me.btn_pro_11.Name = "btn_pro_11"
        Me.btn_pro_11.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_11.TabIndex = 805
        Me.btn_pro_11.UseVisualStyleBackColor = False
        '
        'btn_pro_9
        '
        Me.btn_pro_9.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_9.FlatAppearance.BorderSize = 0
        Me.btn_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_9.ForeColor = System.Drawing.Color.White
        Me.btn_pro_9.Location = New System.Drawing.Point(624, 98)
        Me.btn_pro_9.Name = "btn_pro_9"
        Me.btn_pro_9.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_9.TabIndex = 804
        Me.btn_pro_9.UseVisualStyleBackColor = False
        '
        'btn_pro_8
        '
        Me.btn_pro_8.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_8.FlatAppearance.BorderSize = 0
        Me.btn_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_8.ForeColor = System.Drawing.Color.White
        Me.btn_pro_8.Location = New System.Drawing.Point(512, 98)
        Me.btn_pro_8.Name = "btn_pro_8"
        Me.btn_pro_8.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_8.TabIndex = 803
        Me.btn_pro_8.UseVisualStyleBackColor = False
        '
        'btn_pro_7
        '
        Me.btn_pro_7.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_7.FlatAppearance.BorderSize = 0
        Me.btn_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_7.ForeColor = System.Drawing.Color.White
        Me.btn_pro_7.Location = New System.Drawing.Point(400, 98)
        Me.btn_pro_7.Name = "btn_pro_7"
        Me.btn_pro_7.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_7.TabIndex = 802
        Me.btn_pro_7.UseVisualStyleBackColor = False
        '
        'btn_pro_6
        '
        Me.btn_pro_6.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_6.FlatAppearance.BorderSize = 0
        Me.btn_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_6.ForeColor = System.Drawing.Color.White
        Me.btn_pro_6.Location = New System.Drawing.Point(289, 98)
        Me.btn_pro_6.Name = "btn_pro_6"
        Me.btn_pro_6.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_6.TabIndex = 801
        Me.btn_pro_6.UseVisualStyleBackColor = False
        '
        'btn_pro_4
        '
        Me.btn_pro_4.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_4.FlatAppearance.BorderSize = 0
        Me.btn_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_4.ForeColor = System.Drawing.Color.White
        Me.btn_pro_4.Location = New System.Drawing.Point(624, 36)
        Me.btn_pro_4.Name = "btn_pro_4"
        Me.btn_pro_4.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_4.TabIndex = 800
        Me.btn_pro_4.UseVisualStyleBackColor = False
        '
        'btn_pro_3
        '
        Me.btn_pro_3.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_3.FlatAppearance.BorderSize = 0
        Me.btn_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_3.ForeColor = System.Drawing.Color.White
        Me.btn_pro_3.Location = New System.Drawing.Point(512, 36)
        Me.btn_pro_3.Name = "btn_pro_3"
        Me.btn_pro_3.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_3.TabIndex = 799
        Me.btn_pro_3.UseVisualStyleBackColor = False
        '
        'btn_pro_2
        '
        Me.btn_pro_2.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_2.FlatAppearance.BorderSize = 0
        Me.btn_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_2.ForeColor = System.Drawing.Color.White
        Me.btn_pro_2.Location = New System.Drawing.Point(400, 36)
        Me.btn_pro_2.Name = "btn_pro_2"
        Me.btn_pro_2.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_2.TabIndex = 798
        Me.btn_pro_2.UseVisualStyleBackColor = False
        '
        'btn_pro_1
        '
        Me.btn_pro_1.BackColor = System.Drawing.Color.Gray
        Me.btn_pro_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_1.FlatAppearance.BorderSize = 0
        Me.btn_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_pro_1.ForeColor = System.Drawing.Color.White
        Me.btn_pro_1.Location = New System.Drawing.Point(289, 36)
        Me.btn_pro_1.Name = "btn_pro_1"
        Me.btn_pro_1.Size = New System.Drawing.Size(105, 55)
        Me.btn_pro_1.TabIndex = 797
        Me.btn_pro_1.UseVisualStyleBackColor = False
        '
        'btn_cat_2
        '
        Me.btn_cat_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_2.FlatAppearance.BorderSize = 0
        Me.btn_cat_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_2.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_2.Location = New System.Drawing.Point(153, 105)
        Me.btn_cat_2.Name = "btn_cat_2"
        Me.btn_cat_2.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_2.TabIndex = 796
        Me.btn_cat_2.UseVisualStyleBackColor = False
        '
        'btn_cat_6
        '
        Me.btn_cat_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_6.FlatAppearance.BorderSize = 0
        Me.btn_cat_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_6.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_6.Location = New System.Drawing.Point(153, 389)
        Me.btn_cat_6.Name = "btn_cat_6"
        Me.btn_cat_6.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_6.TabIndex = 794
        Me.btn_cat_6.UseVisualStyleBackColor = False
        '
        'btn_cat_4
        '
        Me.btn_cat_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_4.FlatAppearance.BorderSize = 0
        Me.btn_cat_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_4.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_4.Location = New System.Drawing.Point(153, 245)
        Me.btn_cat_4.Name = "btn_cat_4"
        Me.btn_cat_4.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_4.TabIndex = 793
        Me.btn_cat_4.UseVisualStyleBackColor = False
        '
        'btn_cat_5
        '
        Me.btn_cat_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_5.FlatAppearance.BorderSize = 0
        Me.btn_cat_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_5.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_5.Location = New System.Drawing.Point(153, 317)
        Me.btn_cat_5.Name = "btn_cat_5"
        Me.btn_cat_5.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_5.TabIndex = 792
        Me.btn_cat_5.UseVisualStyleBackColor = False
        '
        'btn_cat_3
        '
        Me.btn_cat_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_3.FlatAppearance.BorderSize = 0
        Me.btn_cat_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_3.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cat_3.Location = New System.Drawing.Point(153, 174)
        Me.btn_cat_3.Name = "btn_cat_3"
        Me.btn_cat_3.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_3.TabIndex = 791
        Me.btn_cat_3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(286, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 17)
        Me.Label1.TabIndex = 834
        Me.Label1.Text = "Select a Category or a Product to Add/Edit:"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(12, 332)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 42)
        Me.btnCancel.TabIndex = 835
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btn_up
        '
        Me.btn_up.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_up.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_up.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_up.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_up.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_up.ForeColor = System.Drawing.Color.Transparent
        Me.btn_up.Image = My.Resources.Resources.upArrow
        Me.btn_up.Location = New System.Drawing.Point(153, 463)
        Me.btn_up.Name = "btn_up"
        Me.btn_up.Size = New System.Drawing.Size(52, 42)
        Me.btn_up.TabIndex = 836
        Me.btn_up.UseVisualStyleBackColor = False
        '
        'btnFirstPage
        '
        Me.btnFirstPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFirstPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFirstPage.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnFirstPage.FlatAppearance.BorderSize = 0
        Me.btnFirstPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnFirstPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnFirstPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFirstPage.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirstPage.ForeColor = System.Drawing.Color.Transparent
        Me.btnFirstPage.Image = My.Resources.Resources.leftArrow
        Me.btnFirstPage.Location = New System.Drawing.Point(736, 464)
        Me.btnFirstPage.Name = "btnFirstPage"
        Me.btnFirstPage.Size = New System.Drawing.Size(52, 30)
        Me.btnFirstPage.TabIndex = 833
        Me.btnFirstPage.UseVisualStyleBackColor = False
        Me.btnFirstPage.Visible = False
        '
        'btnNextPage
        '
        Me.btnNextPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNextPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNextPage.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnNextPage.FlatAppearance.BorderSize = 0
        Me.btnNextPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnNextPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnNextPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextPage.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextPage.ForeColor = System.Drawing.Color.Transparent
        Me.btnNextPage.Image = My.Resources.Resources.rightArrow
        Me.btnNextPage.Location = New System.Drawing.Point(789, 464)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(52, 30)
        Me.btnNextPage.TabIndex = 832
        Me.btnNextPage.UseVisualStyleBackColor = False
        '
        'btn_down
        '
        Me.btn_down.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_down.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_down.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_down.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_down.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_down.ForeColor = System.Drawing.Color.Transparent
        Me.btn_down.Image = My.Resources.Resources.downArrow
        Me.btn_down.Location = New System.Drawing.Point(215, 464)
        Me.btn_down.Name = "btn_down"
        Me.btn_down.Size = New System.Drawing.Size(52, 42)
        Me.btn_down.TabIndex = 795
        Me.btn_down.UseVisualStyleBackColor = False
        '
        'btn_cat_1
        '
        Me.btn_cat_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_cat_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_cat_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cat_1.FlatAppearance.BorderSize = 0
        Me.btn_cat_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn_cat_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_cat_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cat_1.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_1.Image = My.Resources.Resources.Pin
        Me.btn_cat_1.Location = New System.Drawing.Point(153, 36)
        Me.btn_cat_1.Name = "btn_cat_1"
        Me.btn_cat_1.Size = New System.Drawing.Size(114, 50)
        Me.btn_cat_1.TabIndex = 790
        Me.btn_cat_1.UseVisualStyleBackColor = False
        '
        'lnkRename_cat_2
        '
        Me.lnkRename_cat_2.AutoSize = True
        Me.lnkRename_cat_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_2.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_2.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_2.Location = New System.Drawing.Point(208, 155)
        Me.lnkRename_cat_2.Name = "lnkRename_cat_2"
        Me.lnkRename_cat_2.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_2.TabIndex = 838
        Me.lnkRename_cat_2.TabStop = True
        Me.lnkRename_cat_2.Text = "Rename"
        '
        'lnkRename_cat_4
        '
        Me.lnkRename_cat_4.AutoSize = True
        Me.lnkRename_cat_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_4.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_4.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_4.Location = New System.Drawing.Point(208, 295)
        Me.lnkRename_cat_4.Name = "lnkRename_cat_4"
        Me.lnkRename_cat_4.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_4.TabIndex = 840
        Me.lnkRename_cat_4.TabStop = True
        Me.lnkRename_cat_4.Text = "Rename"
        '
        'lnkRename_cat_5
        '
        Me.lnkRename_cat_5.AutoSize = True
        Me.lnkRename_cat_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_5.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_5.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_5.Location = New System.Drawing.Point(208, 367)
        Me.lnkRename_cat_5.Name = "lnkRename_cat_5"
        Me.lnkRename_cat_5.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_5.TabIndex = 841
        Me.lnkRename_cat_5.TabStop = True
        Me.lnkRename_cat_5.Text = "Rename"
        '
        'lnkRename_cat_6
        '
        Me.lnkRename_cat_6.AutoSize = True
        Me.lnkRename_cat_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_6.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_6.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_6.Location = New System.Drawing.Point(208, 439)
        Me.lnkRename_cat_6.Name = "lnkRename_cat_6"
        Me.lnkRename_cat_6.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_6.TabIndex = 842
        Me.lnkRename_cat_6.TabStop = True
        Me.lnkRename_cat_6.Text = "Rename"
        '
        'btnSort
        '
        Me.btnSort.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSort.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSort.FlatAppearance.BorderSize = 0
        Me.btnSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSort.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSort.ForeColor = System.Drawing.Color.White
        Me.btnSort.Location = New System.Drawing.Point(5, 36)
        Me.btnSort.Name = "btnSort"
        Me.btnSort.Size = New System.Drawing.Size(142, 44)
        Me.btnSort.TabIndex = 849
        Me.btnSort.Text = "Re-Arrange Alphabetically"
        Me.btnSort.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnSwap)
        Me.Panel2.Controls.Add(Me.lblSwap)
        Me.Panel2.Location = New System.Drawing.Point(0, 402)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 110)
        Me.Panel2.TabIndex = 848
        '
        'btnSwap
        '
        Me.btnSwap.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSwap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSwap.FlatAppearance.BorderSize = 0
        Me.btnSwap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSwap.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwap.ForeColor = System.Drawing.Color.White
        Me.btnSwap.Location = New System.Drawing.Point(13, 11)
        Me.btnSwap.Name = "btnSwap"
        Me.btnSwap.Size = New System.Drawing.Size(105, 32)
        Me.btnSwap.TabIndex = 845
        Me.btnSwap.Text = "Swap"
        Me.btnSwap.UseVisualStyleBackColor = False
        '
        'lblSwap
        '
        Me.lblSwap.AutoSize = True
        Me.lblSwap.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwap.ForeColor = System.Drawing.Color.White
        Me.lblSwap.Location = New System.Drawing.Point(12, 57)
        Me.lblSwap.Name = "lblSwap"
        Me.lblSwap.Size = New System.Drawing.Size(130, 17)
        Me.lblSwap.TabIndex = 846
        Me.lblSwap.Text = "Click 'Swap' to start..."
        '
        'lnkRename_cat_3
        '
        Me.lnkRename_cat_3.AutoSize = True
        Me.lnkRename_cat_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_3.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_3.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_3.Location = New System.Drawing.Point(208, 224)
        Me.lnkRename_cat_3.Name = "lnkRename_cat_3"
        Me.lnkRename_cat_3.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_3.TabIndex = 844
        Me.lnkRename_cat_3.TabStop = True
        Me.lnkRename_cat_3.Text = "Rename"
        '
        'lnkRename_cat_1
        '
        Me.lnkRename_cat_1.AutoSize = True
        Me.lnkRename_cat_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.lnkRename_cat_1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lnkRename_cat_1.LinkColor = System.Drawing.Color.White
        Me.lnkRename_cat_1.Location = New System.Drawing.Point(208, 85)
        Me.lnkRename_cat_1.Name = "lnkRename_cat_1"
        Me.lnkRename_cat_1.Size = New System.Drawing.Size(63, 20)
        Me.lnkRename_cat_1.TabIndex = 843
        Me.lnkRename_cat_1.TabStop = True
        Me.lnkRename_cat_1.Text = "Rename"
        '
        'frmQuickSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.btnSort)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lnkRename_cat_3)
        Me.Controls.Add(Me.btn_cat_1)
        Me.Controls.Add(Me.lnkRename_cat_1)
        Me.Controls.Add(Me.btn_pro_24)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_pro_23)
        Me.Controls.Add(Me.lnkRename_cat_6)
        Me.Controls.Add(Me.btn_pro_26)
        Me.Controls.Add(Me.btn_pro_22)
        Me.Controls.Add(Me.lnkRename_cat_5)
        Me.Controls.Add(Me.btn_pro_27)
        Me.Controls.Add(Me.btn_cat_3)
        Me.Controls.Add(Me.btn_pro_21)
        Me.Controls.Add(Me.lnkRename_cat_4)
        Me.Controls.Add(Me.btn_pro_28)
        Me.Controls.Add(Me.btn_cat_5)
        Me.Controls.Add(Me.btn_pro_19)
        Me.Controls.Add(Me.btn_cat_4)
        Me.Controls.Add(Me.btn_pro_29)
        Me.Controls.Add(Me.lnkRename_cat_2)
        Me.Controls.Add(Me.btn_pro_18)
        Me.Controls.Add(Me.btn_cat_6)
        Me.Controls.Add(Me.btn_pro_31)
        Me.Controls.Add(Me.btn_down)
        Me.Controls.Add(Me.btn_pro_17)
        Me.Controls.Add(Me.btn_up)
        Me.Controls.Add(Me.btn_pro_32)
        Me.Controls.Add(Me.btn_cat_2)
        Me.Controls.Add(Me.btn_pro_16)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btn_pro_33)
        Me.Controls.Add(Me.btn_pro_1)
        Me.Controls.Add(Me.btn_pro_14)
        Me.Controls.Add(Me.btn_pro_2)
        Me.Controls.Add(Me.btn_pro_34)
        Me.Controls.Add(Me.btnFirstPage)
        Me.Controls.Add(Me.btn_pro_13)
        Me.Controls.Add(Me.btn_pro_3)
        Me.Controls.Add(Me.btn_pro_5)
        Me.Controls.Add(Me.btnNextPage)
        Me.Controls.Add(Me.btn_pro_12)
        Me.Controls.Add(Me.btn_pro_4)
        Me.Controls.Add(Me.btn_pro_10)
        Me.Controls.Add(Me.btn_pro_35)
        Me.Controls.Add(Me.btn_pro_11)
        Me.Controls.Add(Me.btn_pro_6)
        Me.Controls.Add(Me.btn_pro_15)
        Me.Controls.Add(Me.btn_pro_30)
        Me.Controls.Add(Me.btn_pro_9)
        Me.Controls.Add(Me.btn_pro_7)
        Me.Controls.Add(Me.btn_pro_20)
        Me.Controls.Add(Me.btn_pro_25)
        Me.Controls.Add(Me.btn_pro_8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmQuickSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Homepage"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFirstPage As System.Windows.Forms.Button
    Friend WithEvents btnNextPage As System.Windows.Forms.Button
    Friend WithEvents btn_pro_35 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_30 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_25 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_20 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_15 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_10 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_5 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_34 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_33 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_32 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_31 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_29 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_28 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_27 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_26 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_24 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_23 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_22 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_21 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_19 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_18 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_17 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_16 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_14 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_13 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_12 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_11 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_9 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_8 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_7 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_6 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_4 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_3 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_2 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_1 As System.Windows.Forms.Button
    Friend WithEvents btn_cat_2 As System.Windows.Forms.Button
    Friend WithEvents btn_down As System.Windows.Forms.Button
    Friend WithEvents btn_cat_6 As System.Windows.Forms.Button
    Friend WithEvents btn_cat_4 As System.Windows.Forms.Button
    Friend WithEvents btn_cat_5 As System.Windows.Forms.Button
    Friend WithEvents btn_cat_3 As System.Windows.Forms.Button
    Friend WithEvents btn_cat_1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btn_up As System.Windows.Forms.Button
    Friend WithEvents lnkRename_cat_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRename_cat_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRename_cat_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRename_cat_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRename_cat_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRename_cat_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSwap As System.Windows.Forms.Button
    Friend WithEvents lblSwap As System.Windows.Forms.Label
    Friend WithEvents btnSort As System.Windows.Forms.Button
End Class
