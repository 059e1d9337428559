Partial Class frmRenameTables
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRenameTables))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tab_50 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.tab_49 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tab_48 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tab_47 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.tab_46 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tab_45 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.tab_44 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tab_43 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tab_42 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.tab_41 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tab_40 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tab_39 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tab_38 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tab_37 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tab_36 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tab_35 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.tab_34 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tab_33 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tab_32 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.tab_31 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.tab_30 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tab_29 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tab_28 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tab_27 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tab_26 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tab_25 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tab_24 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tab_23 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tab_22 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tab_21 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tab_20 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tab_19 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tab_18 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tab_17 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tab_16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tab_15 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tab_14 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tab_13 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tab_12 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tab_11 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tab_10 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tab_9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tab_8 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tab_7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tab_6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tab_5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tab_4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tab_3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tab_2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tab_1 = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(31, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 21)
        Me.Label1.TabIndex = 754
        Me.Label1.Text = "Important:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.LightGray
        Me.Label2.Location = New System.Drawing.Point(119, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 34)
        Me.Label2.TabIndex = 755
        Me.Label2.Text = "Only numbers and characters are allowed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E.g: 0 to 9 a" & _
    "nd A to Z (caps)."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(484, 422)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 57)
        Me.Button1.TabIndex = 961
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'tab_50
        '
        Me.tab_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_50.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_50.ForeColor = System.Drawing.Color.White
        Me.tab_50.Location = New System.Drawing.Point(735, 389)
        Me.tab_50.Name = "tab_50"
        Me.tab_50.Size = New System.Drawing.Size(92, 27)
        Me.tab_50.TabIndex = 49
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(675, 399)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 17)
        Me.Label42.TabIndex = 960
        Me.Label42.Text = "Table 50:"
        '
        'tab_49
        '
        Me.tab_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_49.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_49.ForeColor = System.Drawing.Color.White
        Me.tab_49.Location = New System.Drawing.Point(735, 356)
        Me.tab_49.Name = "tab_49"
        Me.tab_49.Size = New System.Drawing.Size(92, 27)
        Me.tab_49.TabIndex = 48
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(675, 366)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 17)
        Me.Label43.TabIndex = 958
        Me.Label43.Text = "Table 49:"
        '
        'tab_48
        '
        Me.tab_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_48.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_48.ForeColor = System.Drawing.Color.White
        Me.tab_48.Location = New System.Drawing.Point(735, 323)
        Me.tab_48.Name = "tab_48"
        Me.tab_48.Size = New System.Drawing.Size(92, 27)
        Me.tab_48.TabIndex = 47
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(675, 333)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 17)
        Me.Label44.TabIndex = 956
        Me.Label44.Text = "Table 48:"
        '
        'tab_47
        '
        Me.tab_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_47.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_47.ForeColor = System.Drawing.Color.White
        Me.tab_47.Location = New System.Drawing.Point(735, 290)
        Me.tab_47.Name = "tab_47"
        Me.tab_47.Size = New System.Drawing.Size(92, 27)
        Me.tab_47.TabIndex = 46
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(675, 300)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 17)
        Me.Label45.TabIndex = 954
        Me.Label45.Text = "Table 47:"
        '
        'tab_46
        '
        Me.tab_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_46.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_46.ForeColor = System.Drawing.Color.White
        Me.tab_46.Location = New System.Drawing.Point(735, 257)
        Me.tab_46.Name = "tab_46"
        Me.tab_46.Size = New System.Drawing.Size(92, 27)
        Me.tab_46.TabIndex = 45
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(675, 267)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 17)
        Me.Label46.TabIndex = 952
        Me.Label46.Text = "Table 46:"
        '
        'tab_45
        '
        Me.tab_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_45.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_45.ForeColor = System.Drawing.Color.White
        Me.tab_45.Location = New System.Drawing.Point(735, 224)
        Me.tab_45.Name = "tab_45"
        Me.tab_45.Size = New System.Drawing.Size(92, 27)
        Me.tab_45.TabIndex = 44
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(675, 234)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(61, 17)
        Me.Label47.TabIndex = 950
        Me.Label47.Text = "Table 45:"
        '
        'tab_44
        '
        Me.tab_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_44.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_44.ForeColor = System.Drawing.Color.White
        Me.tab_44.Location = New System.Drawing.Point(735, 191)
        Me.tab_44.Name = "tab_44"
        Me.tab_44.Size = New System.Drawing.Size(92, 27)
        Me.tab_44.TabIndex = 43
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(675, 201)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 17)
        Me.Label48.TabIndex = 948
        Me.Label48.Text = "Table 44:"
        '
        'tab_43
        '
        Me.tab_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_43.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_43.ForeColor = System.Drawing.Color.White
        Me.tab_43.Location = New System.Drawing.Point(735, 158)
        Me.tab_43.Name = "tab_43"
        Me.tab_43.Size = New System.Drawing.Size(92, 27)
        Me.tab_43.TabIndex = 42
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(675, 168)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 17)
        Me.Label49.TabIndex = 946
        Me.Label49.Text = "Table 43:"
        '
        'tab_42
        '
        Me.tab_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_42.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_42.ForeColor = System.Drawing.Color.White
        Me.tab_42.Location = New System.Drawing.Point(735, 125)
        Me.tab_42.Name = "tab_42"
        Me.tab_42.Size = New System.Drawing.Size(92, 27)
        Me.tab_42.TabIndex = 41
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(675, 135)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 17)
        Me.Label50.TabIndex = 944
        Me.Label50.Text = "Table 42:"
        '
        'tab_41
        '
        Me.tab_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_41.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_41.ForeColor = System.Drawing.Color.White
        Me.tab_41.Location = New System.Drawing.Point(735, 92)
        Me.tab_41.Name = "tab_41"
        Me.tab_41.Size = New System.Drawing.Size(92, 27)
        Me.tab_41.TabIndex = 40
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(675, 102)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(61, 17)
        Me.Label51.TabIndex = 942
        Me.Label51.Text = "Table 41:"
        '
        'tab_40
        '
        Me.tab_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_40.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_40.ForeColor = System.Drawing.Color.White
        Me.tab_40.Location = New System.Drawing.Point(579, 389)
        Me.tab_40.Name = "tab_40"
        Me.tab_40.Size = New System.Drawing.Size(92, 27)
        Me.tab_40.TabIndex = 39
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(519, 399)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(61, 17)
        Me.Label32.TabIndex = 940
        Me.Label32.Text = "Table 40:"
        '
        'tab_39
        '
        Me.tab_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_39.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_39.ForeColor = System.Drawing.Color.White
        Me.tab_39.Location = New System.Drawing.Point(579, 356)
        Me.tab_39.Name = "tab_39"
        Me.tab_39.Size = New System.Drawing.Size(92, 27)
        Me.tab_39.TabIndex = 38
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(519, 366)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(61, 17)
        Me.Label33.TabIndex = 938
        Me.Label33.Text = "Table 39:"
        '
        'tab_38
        '
        Me.tab_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_38.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_38.ForeColor = System.Drawing.Color.White
        Me.tab_38.Location = New System.Drawing.Point(579, 323)
        Me.tab_38.Name = "tab_38"
        Me.tab_38.Size = New System.Drawing.Size(92, 27)
        Me.tab_38.TabIndex = 37
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(519, 333)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 17)
        Me.Label34.TabIndex = 936
        Me.Label34.Text = "Table 38:"
        '
        'tab_37
        '
        Me.tab_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_37.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_37.ForeColor = System.Drawing.Color.White
        Me.tab_37.Location = New System.Drawing.Point(579, 290)
        Me.tab_37.Name = "tab_37"
        Me.tab_37.Size = New System.Drawing.Size(92, 27)
        Me.tab_37.TabIndex = 36
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(519, 300)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 17)
        Me.Label35.TabIndex = 934
        Me.Label35.Text = "Table 37:"
        '
        'tab_36
        '
        Me.tab_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_36.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_36.ForeColor = System.Drawing.Color.White
        Me.tab_36.Location = New System.Drawing.Point(579, 257)
        Me.tab_36.Name = "tab_36"
        Me.tab_36.Size = New System.Drawing.Size(92, 27)
        Me.tab_36.TabIndex = 35
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(519, 267)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(61, 17)
        Me.Label36.TabIndex = 932
        Me.Label36.Text = "Table 36:"
        '
        'tab_35
        '
        Me.tab_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_35.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_35.ForeColor = System.Drawing.Color.White
        Me.tab_35.Location = New System.Drawing.Point(579, 224)
        Me.tab_35.Name = "tab_35"
        Me.tab_35.Size = New System.Drawing.Size(92, 27)
        Me.tab_35.TabIndex = 34
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(519, 234)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(61, 17)
        Me.Label37.TabIndex = 930
        Me.Label37.Text = "Table 35:"
        '
        'tab_34
        '
        Me.tab_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_34.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_34.ForeColor = System.Drawing.Color.White
        Me.tab_34.Location = New System.Drawing.Point(579, 191)
        Me.tab_34.Name = "tab_34"
        Me.tab_34.Size = New System.Drawing.Size(92, 27)
        Me.tab_34.TabIndex = 33
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(519, 201)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 17)
        Me.Label38.TabIndex = 928
        Me.Label38.Text = "Table 34:"
        '
        'tab_33
        '
        Me.tab_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_33.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_33.ForeColor = System.Drawing.Color.White
        Me.tab_33.Location = New System.Drawing.Point(579, 158)
        Me.tab_33.Name = "tab_33"
        Me.tab_33.Size = New System.Drawing.Size(92, 27)
        Me.tab_33.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(519, 168)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 17)
        Me.Label39.TabIndex = 926
        Me.Label39.Text = "Table 33:"
        '
        'tab_32
        '
        Me.tab_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_32.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_32.ForeColor = System.Drawing.Color.White
        Me.tab_32.Location = New System.Drawing.Point(579, 125)
        Me.tab_32.Name = "tab_32"
        Me.tab_32.Size = New System.Drawing.Size(92, 27)
        Me.tab_32.TabIndex = 31
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(519, 135)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(61, 17)
        Me.Label40.TabIndex = 924
        Me.Label40.Text = "Table 32:"
        '
        'tab_31
        '
        Me.tab_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_31.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_31.ForeColor = System.Drawing.Color.White
        Me.tab_31.Location = New System.Drawing.Point(579, 92)
        Me.tab_31.Name = "tab_31"
        Me.tab_31.Size = New System.Drawing.Size(92, 27)
        Me.tab_31.TabIndex = 30
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(519, 102)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(61, 17)
        Me.Label41.TabIndex = 922
        Me.Label41.Text = "Table 31:"
        '
        'tab_30
        '
        Me.tab_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_30.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_30.ForeColor = System.Drawing.Color.White
        Me.tab_30.Location = New System.Drawing.Point(419, 389)
        Me.tab_30.Name = "tab_30"
        Me.tab_30.Size = New System.Drawing.Size(92, 27)
        Me.tab_30.TabIndex = 29
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(359, 399)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 17)
        Me.Label22.TabIndex = 920
        Me.Label22.Text = "Table 30:"
        '
        'tab_29
        '
        Me.tab_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_29.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_29.ForeColor = System.Drawing.Color.White
        Me.tab_29.Location = New System.Drawing.Point(419, 356)
        Me.tab_29.Name = "tab_29"
        Me.tab_29.Size = New System.Drawing.Size(92, 27)
        Me.tab_29.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(359, 366)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 17)
        Me.Label23.TabIndex = 918
        Me.Label23.Text = "Table 29:"
        '
        'tab_28
        '
        Me.tab_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_28.ForeColor = System.Drawing.Color.White
        Me.tab_28.Location = New System.Drawing.Point(419, 323)
        Me.tab_28.Name = "tab_28"
        Me.tab_28.Size = New System.Drawing.Size(92, 27)
        Me.tab_28.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(359, 333)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 17)
        Me.Label24.TabIndex = 916
        Me.Label24.Text = "Table 28:"
        '
        'tab_27
        '
        Me.tab_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_27.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_27.ForeColor = System.Drawing.Color.White
        Me.tab_27.Location = New System.Drawing.Point(419, 290)
        Me.tab_27.Name = "tab_27"
        Me.tab_27.Size = New System.Drawing.Size(92, 27)
        Me.tab_27.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(359, 300)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 17)
        Me.Label25.TabIndex = 914
        Me.Label25.Text = "Table 27:"
        '
        'tab_26
        '
        Me.tab_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_26.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_26.ForeColor = System.Drawing.Color.White
        Me.tab_26.Location = New System.Drawing.Point(419, 257)
        Me.tab_26.Name = "tab_26"
        Me.tab_26.Size = New System.Drawing.Size(92, 27)
        Me.tab_26.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(359, 267)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 17)
        Me.Label26.TabIndex = 912
        Me.Label26.Text = "Table 26:"
        '
        'tab_25
        '
        Me.tab_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_25.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_25.ForeColor = System.Drawing.Color.White
        Me.tab_25.Location = New System.Drawing.Point(419, 224)
        Me.tab_25.Name = "tab_25"
        Me.tab_25.Size = New System.Drawing.Size(92, 27)
        Me.tab_25.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(359, 234)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 17)
        Me.Label27.TabIndex = 910
        Me.Label27.Text = "Table 25:"
        '
        'tab_24
        '
        Me.tab_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_24.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_24.ForeColor = System.Drawing.Color.White
        Me.tab_24.Location = New System.Drawing.Point(419, 191)
        Me.tab_24.Name = "tab_24"
        Me.tab_24.Size = New System.Drawing.Size(92, 27)
        Me.tab_24.TabIndex = 23
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(359, 201)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 17)
        Me.Label28.TabIndex = 908
        Me.Label28.Text = "Table 24:"
        '
        'tab_23
        '
        Me.tab_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_23.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_23.ForeColor = System.Drawing.Color.White
        Me.tab_23.Location = New System.Drawing.Point(419, 158)
        Me.tab_23.Name = "tab_23"
        Me.tab_23.Size = New System.Drawing.Size(92, 27)
        Me.tab_23.TabIndex = 22
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(359, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 17)
        Me.Label29.TabIndex = 906
        Me.Label29.Text = "Table 23:"
        '
        'tab_22
        '
        Me.tab_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_22.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_22.ForeColor = System.Drawing.Color.White
        Me.tab_22.Location = New System.Drawing.Point(419, 125)
        Me.tab_22.Name = "tab_22"
        Me.tab_22.Size = New System.Drawing.Size(92, 27)
        Me.tab_22.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(359, 135)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 17)
        Me.Label30.TabIndex = 904
        Me.Label30.Text = "Table 22:"
        '
        'tab_21
        '
        Me.tab_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_21.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_21.ForeColor = System.Drawing.Color.White
        Me.tab_21.Location = New System.Drawing.Point(419, 92)
        Me.tab_21.Name = "tab_21"
        Me.tab_21.Size = New System.Drawing.Size(92, 27)
        Me.tab_21.TabIndex = 20
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(359, 102)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 17)
        Me.Label31.TabIndex = 902
        Me.Label31.Text = "Table 21:"
        '
        'tab_20
        '
        Me.tab_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_20.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_20.ForeColor = System.Drawing.Color.White
        Me.tab_20.Location = New System.Drawing.Point(257, 389)
        Me.tab_20.Name = "tab_20"
        Me.tab_20.Size = New System.Drawing.Size(92, 27)
        Me.tab_20.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(197, 399)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 17)
        Me.Label8.TabIndex = 900
        Me.Label8.Text = "Table 20:"
        '
        'tab_19
        '
        Me.tab_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_19.ForeColor = System.Drawing.Color.White
        Me.tab_19.Location = New System.Drawing.Point(257, 356)
        Me.tab_19.Name = "tab_19"
        Me.tab_19.Size = New System.Drawing.Size(92, 27)
        Me.tab_19.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(197, 366)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 17)
        Me.Label13.TabIndex = 898
        Me.Label13.Text = "Table 19:"
        '
        'tab_18
        '
        Me.tab_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_18.ForeColor = System.Drawing.Color.White
        Me.tab_18.Location = New System.Drawing.Point(257, 323)
        Me.tab_18.Name = "tab_18"
        Me.tab_18.Size = New System.Drawing.Size(92, 27)
        Me.tab_18.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(197, 333)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 17)
        Me.Label14.TabIndex = 896
        Me.Label14.Text = "Table 18:"
        '
        'tab_17
        '
        Me.tab_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_17.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_17.ForeColor = System.Drawing.Color.White
        Me.tab_17.Location = New System.Drawing.Point(257, 290)
        Me.tab_17.Name = "tab_17"
        Me.tab_17.Size = New System.Drawing.Size(92, 27)
        Me.tab_17.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(197, 300)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 17)
        Me.Label15.TabIndex = 894
        Me.Label15.Text = "Table 17:"
        '
        'tab_16
        '
        Me.tab_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_16.ForeColor = System.Drawing.Color.White
        Me.tab_16.Location = New System.Drawing.Point(257, 257)
        Me.tab_16.Name = "tab_16"
        Me.tab_16.Size = New System.Drawing.Size(92, 27)
        Me.tab_16.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(197, 267)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 17)
        Me.Label16.TabIndex = 892
        Me.Label16.Text = "Table 16:"
        '
        'tab_15
        '
        Me.tab_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_15.ForeColor = System.Drawing.Color.White
        Me.tab_15.Location = New System.Drawing.Point(257, 224)
        Me.tab_15.Name = "tab_15"
        Me.tab_15.Size = New System.Drawing.Size(92, 27)
        Me.tab_15.TabIndex = 14
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(197, 234)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 17)
        Me.Label17.TabIndex = 890
        Me.Label17.Text = "Table 15:"
        '
        'tab_14
        '
        Me.tab_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_14.ForeColor = System.Drawing.Color.White
        Me.tab_14.Location = New System.Drawing.Point(257, 191)
        Me.tab_14.Name = "tab_14"
        Me.tab_14.Size = New System.Drawing.Size(92, 27)
        Me.tab_14.TabIndex = 13
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(197, 201)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 17)
        Me.Label18.TabIndex = 888
        Me.Label18.Text = "Table 14:"
        '
        'tab_13
        '
        Me.tab_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_13.ForeColor = System.Drawing.Color.White
        Me.tab_13.Location = New System.Drawing.Point(257, 158)
        Me.tab_13.Name = "tab_13"
        Me.tab_13.Size = New System.Drawing.Size(92, 27)
        Me.tab_13.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(197, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(61, 17)
        Me.Label19.TabIndex = 886
        Me.Label19.Text = "Table 13:"
        '
        'tab_12
        '
        Me.tab_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_12.ForeColor = System.Drawing.Color.White
        Me.tab_12.Location = New System.Drawing.Point(257, 125)
        Me.tab_12.Name = "tab_12"
        Me.tab_12.Size = New System.Drawing.Size(92, 27)
        Me.tab_12.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(197, 135)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 17)
        Me.Label20.TabIndex = 884
        Me.Label20.Text = "Table 12:"
        '
        'tab_11
        '
        Me.tab_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_11.ForeColor = System.Drawing.Color.White
        Me.tab_11.Location = New System.Drawing.Point(257, 92)
        Me.tab_11.Name = "tab_11"
        Me.tab_11.Size = New System.Drawing.Size(92, 27)
        Me.tab_11.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(197, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 17)
        Me.Label21.TabIndex = 882
        Me.Label21.Text = "Table 11:"
        '
        'tab_10
        '
        Me.tab_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_10.ForeColor = System.Drawing.Color.White
        Me.tab_10.Location = New System.Drawing.Point(99, 389)
        Me.tab_10.Name = "tab_10"
        Me.tab_10.Size = New System.Drawing.Size(92, 27)
        Me.tab_10.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(39, 399)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 17)
        Me.Label9.TabIndex = 860
        Me.Label9.Text = "Table 10:"
        '
        'tab_9
        '
        Me.tab_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_9.ForeColor = System.Drawing.Color.White
        Me.tab_9.Location = New System.Drawing.Point(99, 356)
        Me.tab_9.Name = "tab_9"
        Me.tab_9.Size = New System.Drawing.Size(92, 27)
        Me.tab_9.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(39, 366)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 17)
        Me.Label10.TabIndex = 858
        Me.Label10.Text = "Table 9:"
        '
        'tab_8
        '
        Me.tab_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_8.ForeColor = System.Drawing.Color.White
        Me.tab_8.Location = New System.Drawing.Point(99, 323)
        Me.tab_8.Name = "tab_8"
        Me.tab_8.Size = New System.Drawing.Size(92, 27)
        Me.tab_8.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(39, 333)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 17)
        Me.Label11.TabIndex = 856
        Me.Label11.Text = "Table 8:"
        '
        'tab_7
        '
        Me.tab_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_7.ForeColor = System.Drawing.Color.White
        Me.tab_7.Location = New System.Drawing.Point(99, 290)
        Me.tab_7.Name = "tab_7"
        Me.tab_7.Size = New System.Drawing.Size(92, 27)
        Me.tab_7.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(39, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 17)
        Me.Label12.TabIndex = 854
        Me.Label12.Text = "Table 7:"
        '
        'tab_6
        '
        Me.tab_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_6.ForeColor = System.Drawing.Color.White
        Me.tab_6.Location = New System.Drawing.Point(99, 257)
        Me.tab_6.Name = "tab_6"
        Me.tab_6.Size = New System.Drawing.Size(92, 27)
        Me.tab_6.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(39, 267)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 17)
        Me.Label5.TabIndex = 852
        Me.Label5.Text = "Table 6:"
        '
        'tab_5
        '
        Me.tab_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_5.ForeColor = System.Drawing.Color.White
        Me.tab_5.Location = New System.Drawing.Point(99, 224)
        Me.tab_5.Name = "tab_5"
        Me.tab_5.Size = New System.Drawing.Size(92, 27)
        Me.tab_5.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(39, 234)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 17)
        Me.Label6.TabIndex = 850
        Me.Label6.Text = "Table 5:"
        '
        'tab_4
        '
        Me.tab_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_4.ForeColor = System.Drawing.Color.White
        Me.tab_4.Location = New System.Drawing.Point(99, 191)
        Me.tab_4.Name = "tab_4"
        Me.tab_4.Size = New System.Drawing.Size(92, 27)
        Me.tab_4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(39, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 17)
        Me.Label7.TabIndex = 848
        Me.Label7.Text = "Table 4:"
        '
        'tab_3
        '
        Me.tab_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_3.ForeColor = System.Drawing.Color.White
        Me.tab_3.Location = New System.Drawing.Point(99, 158)
        Me.tab_3.Name = "tab_3"
        Me.tab_3.Size = New System.Drawing.Size(92, 27)
        Me.tab_3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(39, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 17)
        Me.Label4.TabIndex = 846
        Me.Label4.Text = "Table 3:"
        '
        'tab_2
        '
        Me.tab_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_2.ForeColor = System.Drawing.Color.White
        Me.tab_2.Location = New System.Drawing.Point(99, 125)
        Me.tab_2.Name = "tab_2"
        Me.tab_2.Size = New System.Drawing.Size(92, 27)
        Me.tab_2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(39, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 17)
        Me.Label3.TabIndex = 844
        Me.Label3.Text = "Table 2:"
        '
        'tab_1
        '
        Me.tab_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tab_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_1.ForeColor = System.Drawing.Color.White
        Me.tab_1.Location = New System.Drawing.Point(99, 92)
        Me.tab_1.Name = "tab_1"
        Me.tab_1.Size = New System.Drawing.Size(92, 27)
        Me.tab_1.TabIndex = 0
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(39, 102)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(54, 17)
        Me.lbl1.TabIndex = 842
        Me.lbl1.Text = "Table 1:"
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReset.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReset.FlatAppearance.BorderSize = 2
        Me.btnReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReset.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnReset.ForeColor = System.Drawing.Color.Transparent
        Me.btnReset.Location = New System.Drawing.Point(603, 422)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(224, 57)
        Me.btnReset.TabIndex = 50
        Me.btnReset.Text = "Save Settings"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'frmRenameTables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tab_50)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.tab_49)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tab_48)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.tab_47)
        Me.Controls.Add(Me.tab_1)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tab_46)
        Me.Controls.Add(Me.tab_2)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tab_45)
        Me.Controls.Add(Me.tab_3)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tab_44)
        Me.Controls.Add(Me.tab_4)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tab_43)
        Me.Controls.Add(Me.tab_5)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tab_42)
        Me.Controls.Add(Me.tab_6)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tab_41)
        Me.Controls.Add(Me.tab_7)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tab_40)
        Me.Controls.Add(Me.tab_8)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tab_39)
        Me.Controls.Add(Me.tab_9)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tab_38)
        Me.Controls.Add(Me.tab_10)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.tab_37)
        Me.Controls.Add(Me.tab_11)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tab_36)
        Me.Controls.Add(Me.tab_12)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tab_35)
        Me.Controls.Add(Me.tab_13)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tab_34)
        Me.Controls.Add(Me.tab_14)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tab_33)
        Me.Controls.Add(Me.tab_15)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tab_32)
        Me.Controls.Add(Me.tab_16)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tab_31)
        Me.Controls.Add(Me.tab_17)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tab_30)
        Me.Controls.Add(Me.tab_18)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tab_29)
        Me.Controls.Add(Me.tab_19)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tab_28)
        Me.Controls.Add(Me.tab_20)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.tab_27)
        Me.Controls.Add(Me.tab_21)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.tab_26)
        Me.Controls.Add(Me.tab_22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.tab_25)
        Me.Controls.Add(Me.tab_23)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.tab_24)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmRenameTables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rename Tables"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
