<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManageAppends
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManageAppends))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btn_pro_1 = New System.Windows.Forms.Button()
        Me.btn_pro_2 = New System.Windows.Forms.Button()
        Me.btn_pro_3 = New System.Windows.Forms.Button()
        Me.btn_pro_4 = New System.Windows.Forms.Button()
        Me.btn_pro_8 = New System.Windows.Forms.Button()
        Me.btn_pro_7 = New System.Windows.Forms.Button()
        Me.btn_pro_6 = New System.Windows.Forms.Button()
        Me.btn_pro_5 = New System.Windows.Forms.Button()
        Me.btn_pro_16 = New System.Windows.Forms.Button()
        Me.btn_pro_15 = New System.Windows.Forms.Button()
        Me.btn_pro_14 = New System.Windows.Forms.Button()
        Me.btn_pro_13 = New System.Windows.Forms.Button()
        Me.btn_pro_12 = New System.Windows.Forms.Button()
        Me.btn_pro_11 = New System.Windows.Forms.Button()
        Me.btn_pro_10 = New System.Windows.Forms.Button()
        Me.btn_pro_9 = New System.Windows.Forms.Button()
        Me.btn_pro_32 = New System.Windows.Forms.Button()
        Me.btn_pro_31 = New System.Windows.Forms.Button()
        Me.btn_pro_30 = New System.Windows.Forms.Button()
        Me.btn_pro_29 = New System.Windows.Forms.Button()
        Me.btn_pro_28 = New System.Windows.Forms.Button()
        Me.btn_pro_27 = New System.Windows.Forms.Button()
        Me.btn_pro_26 = New System.Windows.Forms.Button()
        Me.btn_pro_25 = New System.Windows.Forms.Button()
        Me.btn_pro_24 = New System.Windows.Forms.Button()
        Me.btn_pro_23 = New System.Windows.Forms.Button()
        Me.btn_pro_22 = New System.Windows.Forms.Button()
        Me.btn_pro_21 = New System.Windows.Forms.Button()
        Me.btn_pro_20 = New System.Windows.Forms.Button()
        Me.btn_pro_19 = New System.Windows.Forms.Button()
        Me.btn_pro_18 = New System.Windows.Forms.Button()
        Me.btn_pro_17 = New System.Windows.Forms.Button()
        Me.btn_pro_34 = New System.Windows.Forms.Button()
        Me.btn_pro_33 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btn_pro_61 = New System.Windows.Forms.Button()
        Me.btn_pro_54 = New System.Windows.Forms.Button()
        Me.btn_pro_60 = New System.Windows.Forms.Button()
        Me.btn_pro_55 = New System.Windows.Forms.Button()
        Me.btn_pro_59 = New System.Windows.Forms.Button()
        Me.btn_pro_56 = New System.Windows.Forms.Button()
        Me.btn_pro_58 = New System.Windows.Forms.Button()
        Me.btn_pro_57 = New System.Windows.Forms.Button()
        Me.btn_pro_53 = New System.Windows.Forms.Button()
        Me.btn_pro_52 = New System.Windows.Forms.Button()
        Me.btn_pro_43 = New System.Windows.Forms.Button()
        Me.btn_pro_36 = New System.Windows.Forms.Button()
        Me.btn_pro_45 = New System.Windows.Forms.Button()
        Me.btn_pro_51 = New System.Windows.Forms.Button()
        Me.btn_pro_42 = New System.Windows.Forms.Button()
        Me.btn_pro_37 = New System.Windows.Forms.Button()
        Me.btn_pro_46 = New System.Windows.Forms.Button()
        Me.btn_pro_50 = New System.Windows.Forms.Button()
        Me.btn_pro_41 = New System.Windows.Forms.Button()
        Me.btn_pro_38 = New System.Windows.Forms.Button()
        Me.btn_pro_47 = New System.Windows.Forms.Button()
        Me.btn_pro_49 = New System.Windows.Forms.Button()
        Me.btn_pro_40 = New System.Windows.Forms.Button()
        Me.btn_pro_39 = New System.Windows.Forms.Button()
        Me.btn_pro_48 = New System.Windows.Forms.Button()
        Me.btn_pro_35 = New System.Windows.Forms.Button()
        Me.btn_pro_44 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(222, 471)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(186, 46)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "&Close"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btn_pro_1
        '
        Me.btn_pro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_1.FlatAppearance.BorderSize = 0
        Me.btn_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_1.ForeColor = System.Drawing.Color.White
        Me.btn_pro_1.Location = New System.Drawing.Point(0, 0)
        Me.btn_pro_1.Name = "btn_pro_1"
        Me.btn_pro_1.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_1.TabIndex = 802
        Me.btn_pro_1.Text = "Main"
        Me.btn_pro_1.UseVisualStyleBackColor = False
        Me.btn_pro_1.Visible = False
        '
        'btn_pro_2
        '
        Me.btn_pro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_2.FlatAppearance.BorderSize = 0
        Me.btn_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_2.ForeColor = System.Drawing.Color.White
        Me.btn_pro_2.Location = New System.Drawing.Point(105, 0)
        Me.btn_pro_2.Name = "btn_pro_2"
        Me.btn_pro_2.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_2.TabIndex = 803
        Me.btn_pro_2.Text = "Main"
        Me.btn_pro_2.UseVisualStyleBackColor = False
        Me.btn_pro_2.Visible = False
        '
        'btn_pro_3
        '
        Me.btn_pro_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_3.FlatAppearance.BorderSize = 0
        Me.btn_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_3.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_3.ForeColor = System.Drawing.Color.White
        Me.btn_pro_3.Location = New System.Drawing.Point(210, 0)
        Me.btn_pro_3.Name = "btn_pro_3"
        Me.btn_pro_3.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_3.TabIndex = 804
        Me.btn_pro_3.Text = "Main"
        Me.btn_pro_3.UseVisualStyleBackColor = False
        Me.btn_pro_3.Visible = False
        '
        'btn_pro_4
        '
        Me.btn_pro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_4.FlatAppearance.BorderSize = 0
        Me.btn_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_4.ForeColor = System.Drawing.Color.White
        Me.btn_pro_4.Location = New System.Drawing.Point(315, 0)
        Me.btn_pro_4.Name = "btn_pro_4"
        Me.btn_pro_4.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_4.TabIndex = 805
        Me.btn_pro_4.Text = "Main"
        Me.btn_pro_4.UseVisualStyleBackColor = False
        Me.btn_pro_4.Visible = False
        '
        'btn_pro_8
        '
        Me.btn_pro_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_8.FlatAppearance.BorderSize = 0
        Me.btn_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_8.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_8.ForeColor = System.Drawing.Color.White
        Me.btn_pro_8.Location = New System.Drawing.Point(315, 59)
        Me.btn_pro_8.Name = "btn_pro_8"
        Me.btn_pro_8.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_8.TabIndex = 809
        Me.btn_pro_8.Text = "Main"
        Me.btn_pro_8.UseVisualStyleBackColor = False
        Me.btn_pro_8.Visible = False
        '
        'btn_pro_7
        '
        Me.btn_pro_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_7.FlatAppearance.BorderSize = 0
        Me.btn_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_7.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_7.ForeColor = System.Drawing.Color.White
        Me.btn_pro_7.Location = New System.Drawing.Point(210, 59)
        Me.btn_pro_7.Name = "btn_pro_7"
        Me.btn_pro_7.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_7.TabIndex = 808
        Me.btn_pro_7.Text = "Main"
        Me.btn_pro_7.UseVisualStyleBackColor = False
        Me.btn_pro_7.Visible = False
        '
        'btn_pro_6
        '
        Me.btn_pro_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_6.FlatAppearance.BorderSize = 0
        Me.btn_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_6.ForeColor = System.Drawing.Color.White
        Me.btn_pro_6.Location = New System.Drawing.Point(105, 59)
        Me.btn_pro_6.Name = "btn_pro_6"
        Me.btn_pro_6.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_6.TabIndex = 807
        Me.btn_pro_6.Text = "Main"
        Me.btn_pro_6.UseVisualStyleBackColor = False
        Me.btn_pro_6.Visible = False
        '
        'btn_pro_5
        '
        Me.btn_pro_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_5.FlatAppearance.BorderSize = 0
        Me.btn_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_5.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_5.ForeColor = System.Drawing.Color.White
        Me.btn_pro_5.Location = New System.Drawing.Point(0, 59)
        Me.btn_pro_5.Name = "btn_pro_5"
        Me.btn_pro_5.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_5.TabIndex = 806
        Me.btn_pro_5.Text = "Main"
        Me.btn_pro_5.UseVisualStyleBackColor = False
        Me.btn_pro_5.Visible = False
        '
        'btn_pro_16
        '
        Me.btn_pro_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_16.FlatAppearance.BorderSize = 0
        Me.btn_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_16.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_16.ForeColor = System.Drawing.Color.White
        Me.btn_pro_16.Location = New System.Drawing.Point(315, 177)
        Me.btn_pro_16.Name = "btn_pro_16"
        Me.btn_pro_16.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_16.TabIndex = 817
        Me.btn_pro_16.Text = "Main"
        Me.btn_pro_16.UseVisualStyleBackColor = False
        Me.btn_pro_16.Visible = False
        '
        'btn_pro_15
        '
        Me.btn_pro_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_15.FlatAppearance.BorderSize = 0
        Me.btn_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_15.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_15.ForeColor = System.Drawing.Color.White
        Me.btn_pro_15.Location = New System.Drawing.Point(210, 177)
        Me.btn_pro_15.Name = "btn_pro_15"
        Me.btn_pro_15.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_15.TabIndex = 816
        Me.btn_pro_15.Text = "Main"
        Me.btn_pro_15.UseVisualStyleBackColor = False
        Me.btn_pro_15.Visible = False
        '
        'btn_pro_14
        '
        Me.btn_pro_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_14.FlatAppearance.BorderSize = 0
        Me.btn_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_14.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_14.ForeColor = System.Drawing.Color.White
        Me.btn_pro_14.Location = New System.Drawing.Point(105, 177)
        Me.btn_pro_14.Name = "btn_pro_14"
        Me.btn_pro_14.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_14.TabIndex = 815
        Me.btn_pro_14.Text = "Main"
        Me.btn_pro_14.UseVisualStyleBackColor = False
        Me.btn_pro_14.Visible = False
        '
        'btn_pro_13
        '
        Me.btn_pro_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_13.FlatAppearance.BorderSize = 0
        Me.btn_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_13.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_13.ForeColor = System.Drawing.Color.White
        Me.btn_pro_13.Location = New System.Drawing.Point(0, 177)
        Me.btn_pro_13.Name = "btn_pro_13"
        Me.btn_pro_13.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_13.TabIndex = 814
        Me.btn_pro_13.Text = "Main"
        Me.btn_pro_13.UseVisualStyleBackColor = False
        Me.btn_pro_13.Visible = False
        '
        'btn_pro_12
        '
        Me.btn_pro_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_12.FlatAppearance.BorderSize = 0
        Me.btn_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_12.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_12.ForeColor = System.Drawing.Color.White
        Me.btn_pro_12.Location = New System.Drawing.Point(315, 118)
        Me.btn_pro_12.Name = "btn_pro_12"
        Me.btn_pro_12.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_12.TabIndex = 813
        Me.btn_pro_12.Text = "Main"
        Me.btn_pro_12.UseVisualStyleBackColor = False
        Me.btn_pro_12.Visible = False
        '
        'btn_pro_11
        '
        Me.btn_pro_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_11.FlatAppearance.BorderSize = 0
        Me.btn_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_11.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_11.ForeColor = System.Drawing.Color.White
        Me.btn_pro_11.Location = New System.Drawing.Point(210, 118)
        Me.btn_pro_11.Name = "btn_pro_11"
        Me.btn_pro_11.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_11.TabIndex = 812
        Me.btn_pro_11.Text = "Main"
        Me.btn_pro_11.UseVisualStyleBackColor = False
        Me.btn_pro_11.Visible = False
        '
        'btn_pro_10
        '
        Me.btn_pro_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_10.FlatAppearance.BorderSize = 0
        Me.btn_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_10.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_10.ForeColor = System.Drawing.Color.White
        Me.btn_pro_10.Location = New System.Drawing.Point(105, 118)
        Me.btn_pro_10.Name = "btn_pro_10"
        Me.btn_pro_10.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_10.TabIndex = 811
        Me.btn_pro_10.Text = "Main"
        Me.btn_pro_10.UseVisualStyleBackColor = False
        Me.btn_pro_10.Visible = False
        '
        'btn_pro_9
        '
        Me.btn_pro_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_9.FlatAppearance.BorderSize = 0
        Me.btn_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_9.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_9.ForeColor = System.Drawing.Color.White
        Me.btn_pro_9.Location = New System.Drawing.Point(0, 118)
        Me.btn_pro_9.Name = "btn_pro_9"
        Me.btn_pro_9.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_9.TabIndex = 810
        Me.btn_pro_9.Text = "Main"
        Me.btn_pro_9.UseVisualStyleBackColor = False
        Me.btn_pro_9.Visible = False
        '
        'btn_pro_32
        '
        Me.btn_pro_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_32.FlatAppearance.BorderSize = 0
        Me.btn_pro_32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_32.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_32.ForeColor = System.Drawing.Color.White
        Me.btn_pro_32.Location = New System.Drawing.Point(315, 413)
        Me.btn_pro_32.Name = "btn_pro_32"
        Me.btn_pro_32.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_32.TabIndex = 833
        Me.btn_pro_32.Text = "Main"
        Me.btn_pro_32.UseVisualStyleBackColor = False
        Me.btn_pro_32.Visible = False
        '
        'btn_pro_31
        '
        Me.btn_pro_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_31.FlatAppearance.BorderSize = 0
        Me.btn_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_31.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_31.ForeColor = System.Drawing.Color.White
        Me.btn_pro_31.Location = New System.Drawing.Point(210, 413)
        Me.btn_pro_31.Name = "btn_pro_31"
        Me.btn_pro_31.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_31.TabIndex = 832
        Me.btn_pro_31.Text = "Main"
        Me.btn_pro_31.UseVisualStyleBackColor = False
        Me.btn_pro_31.Visible = False
        '
        'btn_pro_30
        '
        Me.btn_pro_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_30.FlatAppearance.BorderSize = 0
        Me.btn_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_30.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_30.ForeColor = System.Drawing.Color.White
        Me.btn_pro_30.Location = New System.Drawing.Point(105, 413)
        Me.btn_pro_30.Name = "btn_pro_30"
        Me.btn_pro_30.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_30.TabIndex = 831
        Me.btn_pro_30.Text = "Main"
        Me.btn_pro_30.UseVisualStyleBackColor = False
        Me.btn_pro_30.Visible = False
        '
        'btn_pro_29
        '
        Me.btn_pro_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_29.FlatAppearance.BorderSize = 0
        Me.btn_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_29.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_29.ForeColor = System.Drawing.Color.White
        Me.btn_pro_29.Location = New System.Drawing.Point(0, 413)
        Me.btn_pro_29.Name = "btn_pro_29"
        Me.btn_pro_29.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_29.TabIndex = 830
        Me.btn_pro_29.Text = "Main"
        Me.btn_pro_29.UseVisualStyleBackColor = False
        Me.btn_pro_29.Visible = False
        '
        'btn_pro_28
        '
        Me.btn_pro_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_28.FlatAppearance.BorderSize = 0
        Me.btn_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_28.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_28.ForeColor = System.Drawing.Color.White
        Me.btn_pro_28.Location = New System.Drawing.Point(315, 354)
        Me.btn_pro_28.Name = "btn_pro_28"
        Me.btn_pro_28.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_28.TabIndex = 829
        Me.btn_pro_28.Text = "Main"
        Me.btn_pro_28.UseVisualStyleBackColor = False
        Me.btn_pro_28.Visible = False
        '
        'btn_pro_27
        '
        Me.btn_pro_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_27.FlatAppearance.BorderSize = 0
        Me.btn_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_27.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_27.ForeColor = System.Drawing.Color.White
        Me.btn_pro_27.Location = New System.Drawing.Point(210, 354)
        Me.btn_pro_27.Name = "btn_pro_27"
        Me.btn_pro_27.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_27.TabIndex = 828
        Me.btn_pro_27.Text = "Main"
        Me.btn_pro_27.UseVisualStyleBackColor = False
        Me.btn_pro_27.Visible = False
        '
        'btn_pro_26
        '
        Me.btn_pro_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_26.FlatAppearance.BorderSize = 0
        Me.btn_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_26.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_26.ForeColor = System.Drawing.Color.White
        Me.btn_pro_26.Location = New System.Drawing.Point(105, 354)
        Me.btn_pro_26.Name = "btn_pro_26"
        Me.btn_pro_26.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_26.TabIndex = 827
        Me.btn_pro_26.Text = "Main"
        Me.btn_pro_26.UseVisualStyleBackColor = False
        Me.btn_pro_26.Visible = False
        '
        'btn_pro_25
        '
        Me.btn_pro_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_25.FlatAppearance.BorderSize = 0
        Me.btn_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_25.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_25.ForeColor = System.Drawing.Color.White
        Me.btn_pro_25.Location = New System.Drawing.Point(0, 354)
        Me.btn_pro_25.Name = "btn_pro_25"
        Me.btn_pro_25.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_25.TabIndex = 826
        Me.btn_pro_25.Text = "Main"
        Me.btn_pro_25.UseVisualStyleBackColor = False
        Me.btn_pro_25.Visible = False
        '
        'btn_pro_24
        '
        Me.btn_pro_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_24.FlatAppearance.BorderSize = 0
        Me.btn_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_24.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_24.ForeColor = System.Drawing.Color.White
        Me.btn_pro_24.Location = New System.Drawing.Point(315, 295)
        Me.btn_pro_24.Name = "btn_pro_24"
        Me.btn_pro_24.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_24.TabIndex = 825
        Me.btn_pro_24.Text = "Main"
        Me.btn_pro_24.UseVisualStyleBackColor = False
        Me.btn_pro_24.Visible = False
        '
        'btn_pro_23
        '
        Me.btn_pro_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_23.FlatAppearance.BorderSize = 0
        Me.btn_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_23.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_23.ForeColor = System.Drawing.Color.White
        Me.btn_pro_23.Location = New System.Drawing.Point(210, 295)
        Me.btn_pro_23.Name = "btn_pro_23"
        Me.btn_pro_23.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_23.TabIndex = 824
        Me.btn_pro_23.Text = "Main"
        Me.btn_pro_23.UseVisualStyleBackColor = False
        Me.btn_pro_23.Visible = False
        '
        'btn_pro_22
        '
        Me.btn_pro_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_22.FlatAppearance.BorderSize = 0
        Me.btn_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_22.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_22.ForeColor = System.Drawing.Color.White
        Me.btn_pro_22.Location = New System.Drawing.Point(105, 295)
        Me.btn_pro_22.Name = "btn_pro_22"
        Me.btn_pro_22.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_22.TabIndex = 823
        Me.btn_pro_22.Text = "Main"
        Me.btn_pro_22.UseVisualStyleBackColor = False
        Me.btn_pro_22.Visible = False
        '
        'btn_pro_21
        '
        Me.btn_pro_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_21.FlatAppearance.BorderSize = 0
        Me.btn_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_21.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_21.ForeColor = System.Drawing.Color.White
        Me.btn_pro_21.Location = New System.Drawing.Point(0, 295)
        Me.btn_pro_21.Name = "btn_pro_21"
        Me.btn_pro_21.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_21.TabIndex = 822
        Me.btn_pro_21.Text = "Main"
        Me.btn_pro_21.UseVisualStyleBackColor = False
        Me.btn_pro_21.Visible = False
        '
        'btn_pro_20
        '
        Me.btn_pro_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_20.FlatAppearance.BorderSize = 0
        Me.btn_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_20.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_20.ForeColor = System.Drawing.Color.White
        Me.btn_pro_20.Location = New System.Drawing.Point(315, 236)
        Me.btn_pro_20.Name = "btn_pro_20"
        Me.btn_pro_20.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_20.TabIndex = 821
        Me.btn_pro_20.Text = "Main"
        Me.btn_pro_20.UseVisualStyleBackColor = False
        Me.btn_pro_20.Visible = False
        '
        'btn_pro_19
        '
        Me.btn_pro_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_19.FlatAppearance.BorderSize = 0
        Me.btn_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_19.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_19.ForeColor = System.Drawing.Color.White
        Me.btn_pro_19.Location = New System.Drawing.Point(210, 236)
        Me.btn_pro_19.Name = "btn_pro_19"
        Me.btn_pro_19.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_19.TabIndex = 820
        Me.btn_pro_19.Text = "Main"
        Me.btn_pro_19.UseVisualStyleBackColor = False
        Me.btn_pro_19.Visible = False
        '
        'btn_pro_18
        '
        Me.btn_pro_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_18.FlatAppearance.BorderSize = 0
        Me.btn_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_18.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_18.ForeColor = System.Drawing.Color.White
        Me.btn_pro_18.Location = New System.Drawing.Point(105, 236)
        Me.btn_pro_18.Name = "btn_pro_18"
        Me.btn_pro_18.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_18.TabIndex = 819
        Me.btn_pro_18.Text = "Main"
        Me.btn_pro_18.UseVisualStyleBackColor = False
        Me.btn_pro_18.Visible = False
        '
        'btn_pro_17
        '
        Me.btn_pro_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_17.FlatAppearance.BorderSize = 0
        Me.btn_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_17.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_17.ForeColor = System.Drawing.Color.White
        Me.btn_pro_17.Location = New System.Drawing.Point(0, 236)
        Me.btn_pro_17.Name = "btn_pro_17"
        Me.btn_pro_17.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_17.TabIndex = 818
        Me.btn_pro_17.Text = "Main"
        Me.btn_pro_17.UseVisualStyleBackColor = False
        Me.btn_pro_17.Visible = False
        '
        'btn_pro_34
        '
        Me.btn_pro_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_34.FlatAppearance.BorderSize = 0
        Me.btn_pro_34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_34.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_34.ForeColor = System.Drawing.Color.White
        Me.btn_pro_34.Location = New System.Drawing.Point(105, 472)
        Me.btn_pro_34.Name = "btn_pro_34"
        Me.btn_pro_34.Size = New System.Drawing.Size(104, 34)
        Me.btn_pro_34.TabIndex = 835
        Me.btn_pro_34.Text = "Main"
        Me.btn_pro_34.UseVisualStyleBackColor = False
        Me.btn_pro_34.Visible = False
        '
        'btn_pro_33
        '
        Me.btn_pro_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_33.FlatAppearance.BorderSize = 0
        Me.btn_pro_33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_33.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_33.ForeColor = System.Drawing.Color.White
        Me.btn_pro_33.Location = New System.Drawing.Point(0, 472)
        Me.btn_pro_33.Name = "btn_pro_33"
        Me.btn_pro_33.Size = New System.Drawing.Size(104, 34)
        Me.btn_pro_33.TabIndex = 834
        Me.btn_pro_33.Text = "Main"
        Me.btn_pro_33.UseVisualStyleBackColor = False
        Me.btn_pro_33.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel4.Controls.Add(Me.btn_pro_61)
        Me.Panel4.Controls.Add(Me.btn_pro_54)
        Me.Panel4.Controls.Add(Me.btn_pro_60)
        Me.Panel4.Controls.Add(Me.btn_pro_55)
        Me.Panel4.Controls.Add(Me.btn_pro_59)
        Me.Panel4.Controls.Add(Me.btn_pro_56)
        Me.Panel4.Controls.Add(Me.btn_pro_58)
        Me.Panel4.Controls.Add(Me.btn_pro_57)
        Me.Panel4.Controls.Add(Me.btn_pro_53)
        Me.Panel4.Controls.Add(Me.btn_pro_52)
        Me.Panel4.Controls.Add(Me.btn_pro_43)
        Me.Panel4.Controls.Add(Me.btn_pro_36)
        Me.Panel4.Controls.Add(Me.btn_pro_45)
        Me.Panel4.Controls.Add(Me.btn_pro_51)
        Me.Panel4.Controls.Add(Me.btn_pro_42)
        Me.Panel4.Controls.Add(Me.btn_pro_37)
        Me.Panel4.Controls.Add(Me.btn_pro_46)
        Me.Panel4.Controls.Add(Me.btn_pro_50)
        Me.Panel4.Controls.Add(Me.btn_pro_41)
        Me.Panel4.Controls.Add(Me.btn_pro_38)
        Me.Panel4.Controls.Add(Me.btn_pro_47)
        Me.Panel4.Controls.Add(Me.btn_pro_49)
        Me.Panel4.Controls.Add(Me.btn_pro_40)
        Me.Panel4.Controls.Add(Me.btn_pro_39)
        Me.Panel4.Controls.Add(Me.btn_pro_48)
        Me.Panel4.Controls.Add(Me.btn_pro_35)
        Me.Panel4.Controls.Add(Me.btn_pro_44)
        Me.Panel4.Controls.Add(Me.btn_pro_1)
        Me.Panel4.Controls.Add(Me.btnCancel)
        Me.Panel4.Controls.Add(Me.btn_pro_2)
        Me.Panel4.Controls.Add(Me.btn_pro_3)
        Me.Panel4.Controls.Add(Me.btn_pro_34)
        Me.Panel4.Controls.Add(Me.btn_pro_4)
        Me.Panel4.Controls.Add(Me.btn_pro_33)
        Me.Panel4.Controls.Add(Me.btn_pro_5)
        Me.Panel4.Controls.Add(Me.btn_pro_32)
        Me.Panel4.Controls.Add(Me.btn_pro_6)
        Me.Panel4.Controls.Add(Me.btn_pro_31)
        Me.Panel4.Controls.Add(Me.btn_pro_7)
        Me.Panel4.Controls.Add(Me.btn_pro_30)
        Me.Panel4.Controls.Add(Me.btn_pro_8)
        Me.Panel4.Controls.Add(Me.btn_pro_29)
        Me.Panel4.Controls.Add(Me.btn_pro_9)
        Me.Panel4.Controls.Add(Me.btn_pro_28)
        Me.Panel4.Controls.Add(Me.btn_pro_10)
        Me.Panel4.Controls.Add(Me.btn_pro_27)
        Me.Panel4.Controls.Add(Me.btn_pro_11)
        Me.Panel4.Controls.Add(Me.btn_pro_26)
        Me.Panel4.Controls.Add(Me.btn_pro_12)
        Me.Panel4.Controls.Add(Me.btn_pro_25)
        Me.Panel4.Controls.Add(Me.btn_pro_13)
        Me.Panel4.Controls.Add(Me.btn_pro_24)
        Me.Panel4.Controls.Add(Me.btn_pro_14)
        Me.Panel4.Controls.Add(Me.btn_pro_23)
        Me.Panel4.Controls.Add(Me.btn_pro_15)
        Me.Panel4.Controls.Add(Me.btn_pro_22)
        Me.Panel4.Controls.Add(Me.btn_pro_16)
        Me.Panel4.Controls.Add(Me.btn_pro_21)
        Me.Panel4.Controls.Add(Me.btn_pro_17)
        Me.Panel4.Controls.Add(Me.btn_pro_20)
        Me.Panel4.Controls.Add(Me.btn_pro_18)
        Me.Panel4.Controls.Add(Me.btn_pro_19)
        Me.Panel4.Location = New System.Drawing.Point(97, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(773, 514)
        Me.Panel4.TabIndex = 838
        '
        'btn_pro_61
        '
        Me.btn_pro_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_61.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_61.FlatAppearance.BorderSize = 0
        Me.btn_pro_61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_61.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_61.ForeColor = System.Drawing.Color.White
        Me.btn_pro_61.Location = New System.Drawing.Point(630, 472)
        Me.btn_pro_61.Name = "btn_pro_61"
        Me.btn_pro_61.Size = New System.Drawing.Size(104, 34)
        Me.btn_pro_61.TabIndex = 862
        Me.btn_pro_61.Text = "Main"
        Me.btn_pro_61.UseVisualStyleBackColor = False
        Me.btn_pro_61.Visible = False
        '
        'btn_pro_54
        '
        Me.btn_pro_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_54.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_54.FlatAppearance.BorderSize = 0
        Me.btn_pro_54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_54.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_54.ForeColor = System.Drawing.Color.White
        Me.btn_pro_54.Location = New System.Drawing.Point(630, 59)
        Me.btn_pro_54.Name = "btn_pro_54"
        Me.btn_pro_54.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_54.TabIndex = 855
        Me.btn_pro_54.Text = "Main"
        Me.btn_pro_54.UseVisualStyleBackColor = False
        Me.btn_pro_54.Visible = False
        '
        'btn_pro_60
        '
        Me.btn_pro_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_60.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_60.FlatAppearance.BorderSize = 0
        Me.btn_pro_60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_60.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_60.ForeColor = System.Drawing.Color.White
        Me.btn_pro_60.Location = New System.Drawing.Point(630, 413)
        Me.btn_pro_60.Name = "btn_pro_60"
        Me.btn_pro_60.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_60.TabIndex = 861
        Me.btn_pro_60.Text = "Main"
        Me.btn_pro_60.UseVisualStyleBackColor = False
        Me.btn_pro_60.Visible = False
        '
        'btn_pro_55
        '
        Me.btn_pro_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_55.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_55.FlatAppearance.BorderSize = 0
        Me.btn_pro_55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_55.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_55.ForeColor = System.Drawing.Color.White
        Me.btn_pro_55.Location = New System.Drawing.Point(630, 118)
        Me.btn_pro_55.Name = "btn_pro_55"
        Me.btn_pro_55.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_55.TabIndex = 856
        Me.btn_pro_55.Text = "Main"
        Me.btn_pro_55.UseVisualStyleBackColor = False
        Me.btn_pro_55.Visible = False
        '
        'btn_pro_59
        '
        Me.btn_pro_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_59.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_59.FlatAppearance.BorderSize = 0
        Me.btn_pro_59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_59.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_59.ForeColor = System.Drawing.Color.White
        Me.btn_pro_59.Location = New System.Drawing.Point(630, 354)
        Me.btn_pro_59.Name = "btn_pro_59"
        Me.btn_pro_59.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_59.TabIndex = 860
        Me.btn_pro_59.Text = "Main"
        Me.btn_pro_59.UseVisualStyleBackColor = False
        Me.btn_pro_59.Visible = False
        '
        'btn_pro_56
        '
        Me.btn_pro_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_56.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_56.FlatAppearance.BorderSize = 0
        Me.btn_pro_56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_56.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_56.ForeColor = System.Drawing.Color.White
        Me.btn_pro_56.Location = New System.Drawing.Point(630, 177)
        Me.btn_pro_56.Name = "btn_pro_56"
        Me.btn_pro_56.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_56.TabIndex = 857
        Me.btn_pro_56.Text = "Main"
        Me.btn_pro_56.UseVisualStyleBackColor = False
        Me.btn_pro_56.Visible = False
        '
        'btn_pro_58
        '
        Me.btn_pro_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_58.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_58.FlatAppearance.BorderSize = 0
        Me.btn_pro_58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_58.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_58.ForeColor = System.Drawing.Color.White
        Me.btn_pro_58.Location = New System.Drawing.Point(630, 295)
        Me.btn_pro_58.Name = "btn_pro_58"
        Me.btn_pro_58.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_58.TabIndex = 859
        Me.btn_pro_58.Text = "Main"
        Me.btn_pro_58.UseVisualStyleBackColor = False
        Me.btn_pro_58.Visible = False
        '
        'btn_pro_57
        '
        Me.btn_pro_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_57.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_57.FlatAppearance.BorderSize = 0
        Me.btn_pro_57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_57.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_57.ForeColor = System.Drawing.Color.White
        Me.btn_pro_57.Location = New System.Drawing.Point(630, 236)
        Me.btn_pro_57.Name = "btn_pro_57"
        Me.btn_pro_57.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_57.TabIndex = 858
        Me.btn_pro_57.Text = "Main"
        Me.btn_pro_57.UseVisualStyleBackColor = False
        Me.btn_pro_57.Visible = False
        '
        'btn_pro_53
        '
        Me.btn_pro_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_53.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_53.FlatAppearance.BorderSize = 0
        Me.btn_pro_53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_53.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_53.ForeColor = System.Drawing.Color.White
        Me.btn_pro_53.Location = New System.Drawing.Point(630, 0)
        Me.btn_pro_53.Name = "btn_pro_53"
        Me.btn_pro_53.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_53.TabIndex = 854
        Me.btn_pro_53.Text = "Main"
        Me.btn_pro_53.UseVisualStyleBackColor = False
        Me.btn_pro_53.Visible = False
        '
        'btn_pro_52
        '
        Me.btn_pro_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_52.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_52.FlatAppearance.BorderSize = 0
        Me.btn_pro_52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_52.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_52.ForeColor = System.Drawing.Color.White
        Me.btn_pro_52.Location = New System.Drawing.Point(525, 472)
        Me.btn_pro_52.Name = "btn_pro_52"
        Me.btn_pro_52.Size = New System.Drawing.Size(104, 34)
        Me.btn_pro_52.TabIndex = 853
        Me.btn_pro_52.Text = "Main"
        Me.btn_pro_52.UseVisualStyleBackColor = False
        Me.btn_pro_52.Visible = False
        '
        'btn_pro_43
        '
        Me.btn_pro_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_43.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_43.FlatAppearance.BorderSize = 0
        Me.btn_pro_43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_43.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_43.ForeColor = System.Drawing.Color.White
        Me.btn_pro_43.Location = New System.Drawing.Point(420, 472)
        Me.btn_pro_43.Name = "btn_pro_43"
        Me.btn_pro_43.Size = New System.Drawing.Size(104, 34)
        Me.btn_pro_43.TabIndex = 852
        Me.btn_pro_43.Text = "Main"
        Me.btn_pro_43.UseVisualStyleBackColor = False
        Me.btn_pro_43.Visible = False
        '
        'btn_pro_36
        '
        Me.btn_pro_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_36.FlatAppearance.BorderSize = 0
        Me.btn_pro_36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_36.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_36.ForeColor = System.Drawing.Color.White
        Me.btn_pro_36.Location = New System.Drawing.Point(420, 59)
        Me.btn_pro_36.Name = "btn_pro_36"
        Me.btn_pro_36.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_36.TabIndex = 838
        Me.btn_pro_36.Text = "Main"
        Me.btn_pro_36.UseVisualStyleBackColor = False
        Me.btn_pro_36.Visible = False
        '
        'btn_pro_45
        '
        Me.btn_pro_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_45.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_45.FlatAppearance.BorderSize = 0
        Me.btn_pro_45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_45.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_45.ForeColor = System.Drawing.Color.White
        Me.btn_pro_45.Location = New System.Drawing.Point(525, 59)
        Me.btn_pro_45.Name = "btn_pro_45"
        Me.btn_pro_45.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_45.TabIndex = 839
        Me.btn_pro_45.Text = "Main"
        Me.btn_pro_45.UseVisualStyleBackColor = False
        Me.btn_pro_45.Visible = False
        '
        'btn_pro_51
        '
        Me.btn_pro_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_51.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_51.FlatAppearance.BorderSize = 0
        Me.btn_pro_51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_51.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_51.ForeColor = System.Drawing.Color.White
        Me.btn_pro_51.Location = New System.Drawing.Point(525, 413)
        Me.btn_pro_51.Name = "btn_pro_51"
        Me.btn_pro_51.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_51.TabIndex = 851
        Me.btn_pro_51.Text = "Main"
        Me.btn_pro_51.UseVisualStyleBackColor = False
        Me.btn_pro_51.Visible = False
        '
        'btn_pro_42
        '
        Me.btn_pro_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_42.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_42.FlatAppearance.BorderSize = 0
        Me.btn_pro_42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_42.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_42.ForeColor = System.Drawing.Color.White
        Me.btn_pro_42.Location = New System.Drawing.Point(420, 413)
        Me.btn_pro_42.Name = "btn_pro_42"
        Me.btn_pro_42.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_42.TabIndex = 850
        Me.btn_pro_42.Text = "Main"
        Me.btn_pro_42.UseVisualStyleBackColor = False
        Me.btn_pro_42.Visible = False
        '
        'btn_pro_37
        '
        Me.btn_pro_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_37.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_37.FlatAppearance.BorderSize = 0
        Me.btn_pro_37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_37.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_37.ForeColor = System.Drawing.Color.White
        Me.btn_pro_37.Location = New System.Drawing.Point(420, 118)
        Me.btn_pro_37.Name = "btn_pro_37"
        Me.btn_pro_37.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_37.TabIndex = 840
        Me.btn_pro_37.Text = "Main"
        Me.btn_pro_37.UseVisualStyleBackColor = False
        Me.btn_pro_37.Visible = False
        '
        'btn_pro_46
        '
        Me.btn_pro_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_46.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_46.FlatAppearance.BorderSize = 0
        Me.btn_pro_46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_46.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_46.ForeColor = System.Drawing.Color.White
        Me.btn_pro_46.Location = New System.Drawing.Point(525, 118)
        Me.btn_pro_46.Name = "btn_pro_46"
        Me.btn_pro_46.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_46.TabIndex = 841
        Me.btn_pro_46.Text = "Main"
        Me.btn_pro_46.UseVisualStyleBackColor = False
        Me.btn_pro_46.Visible = False
        '
        'btn_pro_50
        '
        Me.btn_pro_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_50.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_50.FlatAppearance.BorderSize = 0
        Me.btn_pro_50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_50.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_50.ForeColor = System.Drawing.Color.White
        Me.btn_pro_50.Location = New System.Drawing.Point(525, 354)
        Me.btn_pro_50.Name = "btn_pro_50"
        Me.btn_pro_50.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_50.TabIndex = 849
        Me.btn_pro_50.Text = "Main"
        Me.btn_pro_50.UseVisualStyleBackColor = False
        Me.btn_pro_50.Visible = False
        '
        'btn_pro_41
        '
        Me.btn_pro_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_41.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_41.FlatAppearance.BorderSize = 0
        Me.btn_pro_41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_41.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_41.ForeColor = System.Drawing.Color.White
        Me.btn_pro_41.Location = New System.Drawing.Point(420, 354)
        Me.btn_pro_41.Name = "btn_pro_41"
        Me.btn_pro_41.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_41.TabIndex = 848
        Me.btn_pro_41.Text = "Main"
        Me.btn_pro_41.UseVisualStyleBackColor = False
        Me.btn_pro_41.Visible = False
        '
        'btn_pro_38
        '
        Me.btn_pro_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_38.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_38.FlatAppearance.BorderSize = 0
        Me.btn_pro_38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_38.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_38.ForeColor = System.Drawing.Color.White
        Me.btn_pro_38.Location = New System.Drawing.Point(420, 177)
        Me.btn_pro_38.Name = "btn_pro_38"
        Me.btn_pro_38.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_38.TabIndex = 842
        Me.btn_pro_38.Text = "Main"
        Me.btn_pro_38.UseVisualStyleBackColor = False
        Me.btn_pro_38.Visible = False
        '
        'btn_pro_47
        '
        Me.btn_pro_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_47.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_47.FlatAppearance.BorderSize = 0
        Me.btn_pro_47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_47.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_47.ForeColor = System.Drawing.Color.White
        Me.btn_pro_47.Location = New System.Drawing.Point(525, 177)
        Me.btn_pro_47.Name = "btn_pro_47"
        Me.btn_pro_47.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_47.TabIndex = 843
        Me.btn_pro_47.Text = "Main"
        Me.btn_pro_47.UseVisualStyleBackColor = False
        Me.btn_pro_47.Visible = False
        '
        'btn_pro_49
        '
        Me.btn_pro_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_49.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_49.FlatAppearance.BorderSize = 0
        Me.btn_pro_49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_49.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_49.ForeColor = System.Drawing.Color.White
        Me.btn_pro_49.Location = New System.Drawing.Point(525, 295)
        Me.btn_pro_49.Name = "btn_pro_49"
        Me.btn_pro_49.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_49.TabIndex = 847
        Me.btn_pro_49.Text = "Main"
        Me.btn_pro_49.UseVisualStyleBackColor = False
        Me.btn_pro_49.Visible = False
        '
        'btn_pro_40
        '
        Me.btn_pro_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_40.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_40.FlatAppearance.BorderSize = 0
        Me.btn_pro_40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_40.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_40.ForeColor = System.Drawing.Color.White
        Me.btn_pro_40.Location = New System.Drawing.Point(420, 295)
        Me.btn_pro_40.Name = "btn_pro_40"
        Me.btn_pro_40.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_40.TabIndex = 846
        Me.btn_pro_40.Text = "Main"
        Me.btn_pro_40.UseVisualStyleBackColor = False
        Me.btn_pro_40.Visible = False
        '
        'btn_pro_39
        '
        Me.btn_pro_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_39.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_39.FlatAppearance.BorderSize = 0
        Me.btn_pro_39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_39.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_39.ForeColor = System.Drawing.Color.White
        Me.btn_pro_39.Location = New System.Drawing.Point(420, 236)
        Me.btn_pro_39.Name = "btn_pro_39"
        Me.btn_pro_39.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_39.TabIndex = 844
        Me.btn_pro_39.Text = "Main"
        Me.btn_pro_39.UseVisualStyleBackColor = False
        Me.btn_pro_39.Visible = False
        '
        'btn_pro_48
        '
        Me.btn_pro_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_48.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_48.FlatAppearance.BorderSize = 0
        Me.btn_pro_48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_48.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_48.ForeColor = System.Drawing.Color.White
        Me.btn_pro_48.Location = New System.Drawing.Point(525, 236)
        Me.btn_pro_48.Name = "btn_pro_48"
        Me.btn_pro_48.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_48.TabIndex = 845
        Me.btn_pro_48.Text = "Main"
        Me.btn_pro_48.UseVisualStyleBackColor = False
        Me.btn_pro_48.Visible = False
        '
        'btn_pro_35
        '
        Me.btn_pro_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_35.FlatAppearance.BorderSize = 0
        Me.btn_pro_35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_35.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_35.ForeColor = System.Drawing.Color.White
        Me.btn_pro_35.Location = New System.Drawing.Point(420, 0)
        Me.btn_pro_35.Name = "btn_pro_35"
        Me.btn_pro_35.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_35.TabIndex = 836
        Me.btn_pro_35.Text = "Main"
        Me.btn_pro_35.UseVisualStyleBackColor = False
        Me.btn_pro_35.Visible = False
        '
        'btn_pro_44
        '
        Me.btn_pro_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_pro_44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_pro_44.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_pro_44.FlatAppearance.BorderSize = 0
        Me.btn_pro_44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_pro_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pro_44.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_pro_44.ForeColor = System.Drawing.Color.White
        Me.btn_pro_44.Location = New System.Drawing.Point(525, 0)
        Me.btn_pro_44.Name = "btn_pro_44"
        Me.btn_pro_44.Size = New System.Drawing.Size(104, 58)
        Me.btn_pro_44.TabIndex = 837
        Me.btn_pro_44.Text = "Main"
        Me.btn_pro_44.UseVisualStyleBackColor = False
        Me.btn_pro_44.Visible = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2.FlatAppearance.BorderSize = 0
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.White
        Me.btn2.Location = New System.Drawing.Point(1, 185)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(94, 182)
        Me.btn2.TabIndex = 842
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.Gray
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1.FlatAppearance.BorderSize = 0
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.Location = New System.Drawing.Point(1, 1)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(94, 182)
        Me.btn1.TabIndex = 841
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'frmManageAppends
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmManageAppends"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifiers"
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btn_pro_1 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_2 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_3 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_4 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_8 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_7 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_6 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_5 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_16 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_15 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_14 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_13 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_12 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_11 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_10 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_9 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_32 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_31 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_30 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_29 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_28 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_27 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_26 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_25 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_24 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_23 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_22 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_21 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_20 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_19 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_18 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_17 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_34 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_33 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn_pro_52 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_43 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_36 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_45 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_51 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_42 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_37 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_46 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_50 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_41 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_38 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_47 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_49 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_40 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_39 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_48 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_35 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_44 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_61 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_54 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_60 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_55 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_59 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_56 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_58 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_57 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_53 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
End Class
