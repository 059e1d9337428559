Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'btn_9
        '
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = False
        '
        'btn_8
        '
        Me.btn_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_8.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8.FlatAppearance.BorderSize = 0
        Me.btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.ForeColor = System.Drawing.Color.White
        Me.btn_8.Location = New System.Drawing.Point(95, 34)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(85, 72)
        Me.btn_8.TabIndex = 689
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = False
        '
        'btn_7
        '
        Me.btn_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7.FlatAppearance.BorderSize = 0
        Me.btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.ForeColor = System.Drawing.Color.White
        Me.btn_7.Location = New System.Drawing.Point(9, 34)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(85, 72)
        Me.btn_7.TabIndex = 688
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = False
        '
        'txtAmountEntered
        '
        Me.txtAmountEntered.BackColor = System.Drawing.Color.LightGray
        Me.txtAmountEntered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountEntered.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.txtAmountEntered.Location = New System.Drawing.Point(657, 400)
        Me.txtAmountEntered.Name = "txtAmountEntered"
        Me.txtAmountEntered.ReadOnly = True
        Me.txtAmountEntered.Size = New System.Drawing.Size(162, 33)
        Me.txtAmountEntered.TabIndex = 687
        Me.txtAmountEntered.Text = "$0.00"
        Me.txtAmountEntered.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.LightGray
        Me.txtChange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChange.Font = New System.Drawing.Font("Segoe UI", 17.75!)
        Me.txtChange.ForeColor = System.Drawing.Color.Black
        Me.txtChange.Location = New System.Drawing.Point(622, 442)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.ReadOnly = True
        Me.txtChange.Size = New System.Drawing.Size(197, 39)
        Me.txtChange.TabIndex = 686
        Me.txtChange.Text = "$0.00"
        Me.txtChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(553, 458)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 21)
        Me.Label18.TabIndex = 685
        Me.Label18.Text = "Change:"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.Gray
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.txtTotal.ForeColor = System.Drawing.Color.White
        Me.txtTotal.Location = New System.Drawing.Point(657, 368)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(162, 33)
        Me.txtTotal.TabIndex = 683
        Me.txtTotal.Text = "$0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label21.ForeColor = System.Drawing.Color.DarkGray
        Me.Label21.Location = New System.Drawing.Point(567, 379)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 21)
        Me.Label21.TabIndex = 682
        Me.Label21.Text = "Remaining:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label27.ForeColor = System.Drawing.Color.DarkGray
        Me.Label27.Location = New System.Drawing.Point(584, 412)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 21)
        Me.Label27.TabIndex = 724
        Me.Label27.Text = "Amount:"
        '
        'btnNoSale
        '
        Me.btnNoSale.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNoSale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNoSale.FlatAppearance.BorderSize = 0
        Me.btnNoSale.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNoSale.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.btnNoSale.ForeColor = System.Drawing.Color.White
        Me.btnNoSale.Location = New System.Drawing.Point(704, 636)
        Me.btnNoSale.Name = "btnNoSale"
        Me.btnNoSale.Size = New System.Drawing.Size(244, 67)
        Me.btnNoSale.TabIndex = 739
        Me.btnNoSale.Text = "No Sale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Open Cash Drawer)"
        Me.btnNoSale.UseVisualStyleBackColor = False
        '
        'btnAwayEntree
        '
        Me.btnAwayEntree.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAwayEntree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAwayEntree.FlatAppearance.BorderSize = 0
        Me.btnAwayEntree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAwayEntree.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.btnAwayEntree.ForeColor = System.Drawing.Color.Transparent
        Me.btnAwayEntree.Location = New System.Drawing.Point(1, 99)
        Me.btnAwayEntree.Name = "btnAwayEntree"
        Me.btnAwayEntree.Size = New System.Drawing.Size(114, 50)
        Me.btnAwayEntree.TabIndex = 737
        Me.btnAwayEntree.Text = "Entree Away"
        Me.btnAwayEntree.UseVisualStyleBackColor = False
        '
        'btnAwayDessert
        '
        Me.btnAwayDessert.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAwayDessert.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAwayDessert.FlatAppearance.BorderSize = 0
        Me.btnAwayDessert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAwayDessert.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.btnAwayDessert.ForeColor = System.Drawing.Color.Transparent
        Me.btnAwayDessert.Location = New System.Drawing.Point(0, 203)
        Me.btnAwayDessert.Name = "btnAwayDessert"
        Me.btnAwayDessert.Size = New System.Drawing.Size(114, 50)
        Me.btnAwayDessert.TabIndex = 738
        Me.btnAwayDessert.Text = "Dessert Away"
        Me.btnAwayDessert.UseVisualStyleBackColor = False
        '
        'btnAwayMains
        '
        Me.btnAwayMains.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAwayMains.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAwayMains.FlatAppearance.BorderSize = 0
        Me.btnAwayMains.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAwayMains.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.btnAwayMains.ForeColor = System.Drawing.Color.Transparent
        Me.btnAwayMains.Location = New System.Drawing.Point(0, 151)
        Me.btnAwayMains.Name = "btnAwayMains"
        Me.btnAwayMains.Size = New System.Drawing.Size(114, 50)
        Me.btnAwayMains.TabIndex = 736
        Me.btnAwayMains.Text = "Mains Away"
        Me.btnAwayMains.UseVisualStyleBackColor = False
        '
        'lblTotal_2
        '
        Me.lblTotal_2.AutoSize = True
        Me.lblTotal_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal_2.Font = New System.Drawing.Font("Segoe UI", 32.0!)
        Me.lblTotal_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblTotal_2.Location = New System.Drawing.Point(612, 304)
        Me.lblTotal_2.Name = "lblTotal_2"
        Me.lblTotal_2.Size = New System.Drawing.Size(126, 59)
        Me.lblTotal_2.TabIndex = 768
        Me.lblTotal_2.Text = "$0.00"
        '
        'lblAlreadyPaid
        '
        Me.lblAlreadyPaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAlreadyPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblAlreadyPaid.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.lblAlreadyPaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblAlreadyPaid.Location = New System.Drawing.Point(9, 369)
        Me.lblAlreadyPaid.Multiline = True
        Me.lblAlreadyPaid.Name = "lblAlreadyPaid"
        Me.lblAlreadyPaid.ReadOnly = True
        Me.lblAlreadyPaid.Size = New System.Drawing.Size(440, 100)
        Me.lblAlreadyPaid.TabIndex = 761
        '
        'xPanel_Change
        '
        Me.xPanel_Change.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Change.Controls.Add(Me.Label9)
        Me.xPanel_Change.Controls.Add(Me.lblChange)
        Me.xPanel_Change.Controls.Add(Me.btnOK)
        Me.xPanel_Change.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Change.Name = "xPanel_Change"
        Me.xPanel_Change.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Change.TabIndex = 863
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(430, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 17)
        Me.Label9.TabIndex = 728
        Me.Label9.Text = "Change Due"
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.BackColor = System.Drawing.Color.Transparent
        Me.lblChange.Font = New System.Drawing.Font("Segoe UI", 46.25!)
        Me.lblChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblChange.Location = New System.Drawing.Point(419, 163)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(180, 84)
        Me.lblChange.TabIndex = 727
        Me.lblChange.Text = "$0.00"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatAppearance.BorderSize = 2
        Me.btnOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnOK.ForeColor = System.Drawing.Color.Transparent
        Me.btnOK.Location = New System.Drawing.Point(207, 275)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(451, 105)
        Me.btnOK.TabIndex = 725
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'xPanel_Floor
        '
        Me.xPanel_Floor.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.xPanel_Floor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.xPanel_Floor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Floor.Controls.Add(Me.panelToHideFloor)
        Me.xPanel_Floor.Controls.Add(Me.Button42)
        Me.xPanel_Floor.Controls.Add(Me.lblPrinterLogsRight)
        Me.xPanel_Floor.Controls.Add(Me.btnPOSSettings)
        Me.xPanel_Floor.Controls.Add(Me.lblTimeNowFloor)
        Me.xPanel_Floor.Controls.Add(Me.btnUpdatePOSFront)
        Me.xPanel_Floor.Controls.Add(Me.btnViewOrder_Main)
        Me.xPanel_Floor.Controls.Add(Me.btnReCallOrder_Main)
        Me.xPanel_Floor.Controls.Add(Me.btnTillExpenses_Main)
        Me.xPanel_Floor.Controls.Add(Me.Panel23)
        Me.xPanel_Floor.Controls.Add(Me.btnTillReport_Main)
        Me.xPanel_Floor.Controls.Add(Me.btnDeleteOrder_Main)
        Me.xPanel_Floor.Controls.Add(Me.btn_show_options)
        Me.xPanel_Floor.Controls.Add(Me.Panel22)
        Me.xPanel_Floor.Controls.Add(Me.btnPrinterLogs)
        Me.xPanel_Floor.Controls.Add(Me.btnMergeOrder_Main)
        Me.xPanel_Floor.Controls.Add(Me.btnSwitch)
        Me.xPanel_Floor.Controls.Add(Me.btnGetTakeaway)
        Me.xPanel_Floor.Controls.Add(Me.btnPayTakeaway)
        Me.xPanel_Floor.Controls.Add(Me.tbl101)
        Me.xPanel_Floor.Controls.Add(Me.btnReprintTable_Main)
        Me.xPanel_Floor.Controls.Add(Me.tbl130)
        Me.xPanel_Floor.Controls.Add(Me.tbl129)
        Me.xPanel_Floor.Controls.Add(Me.tbl128)
        Me.xPanel_Floor.Controls.Add(Me.tbl114)
        Me.xPanel_Floor.Controls.Add(Me.xPanel_covers)
        Me.xPanel_Floor.Controls.Add(Me.btn5)
        Me.xPanel_Floor.Controls.Add(Me.btn4)
        Me.xPanel_Floor.Controls.Add(Me.tbl102)
        Me.xPanel_Floor.Controls.Add(Me.btn3)
        Me.xPanel_Floor.Controls.Add(Me.tbl140)
        Me.xPanel_Floor.Controls.Add(Me.btn2)
        Me.xPanel_Floor.Controls.Add(Me.tbl127)
        Me.xPanel_Floor.Controls.Add(Me.btn1)
        Me.xPanel_Floor.Controls.Add(Me.tbl139)
        Me.xPanel_Floor.Controls.Add(Me.btnRefresh)
        Me.xPanel_Floor.Controls.Add(Me.tbl103)
        Me.xPanel_Floor.Controls.Add(Me.tbl113)
        Me.xPanel_Floor.Controls.Add(Me.tbl126)
        Me.xPanel_Floor.Controls.Add(Me.tbl115)
        Me.xPanel_Floor.Controls.Add(Me.xPanel_PrinterStatus)
        Me.xPanel_Floor.Controls.Add(Me.tbl150)
        Me.xPanel_Floor.Controls.Add(Me.tbl141)
        Me.xPanel_Floor.Controls.Add(Me.tbl125)
        Me.xPanel_Floor.Controls.Add(Me.tbl138)
        Me.xPanel_Floor.Controls.Add(Me.tbl104)
        Me.xPanel_Floor.Controls.Add(Me.tbl112)
        Me.xPanel_Floor.Controls.Add(Me.tbl124)
        Me.xPanel_Floor.Controls.Add(Me.tbl116)
        Me.xPanel_Floor.Controls.Add(Me.tbl149)
        Me.xPanel_Floor.Controls.Add(Me.tbl142)
        Me.xPanel_Floor.Controls.Add(Me.tbl123)
        Me.xPanel_Floor.Controls.Add(Me.tbl137)
        Me.xPanel_Floor.Controls.Add(Me.tbl105)
        Me.xPanel_Floor.Controls.Add(Me.tbl111)
        Me.xPanel_Floor.Controls.Add(Me.btnLogoutFromFloor)
        Me.xPanel_Floor.Controls.Add(Me.tbl131)
        Me.xPanel_Floor.Controls.Add(Me.tbl117)
        Me.xPanel_Floor.Controls.Add(Me.tbl148)
        Me.xPanel_Floor.Controls.Add(Me.tbl143)
        Me.xPanel_Floor.Controls.Add(Me.tbl122)
        Me.xPanel_Floor.Controls.Add(Me.tbl136)
        Me.xPanel_Floor.Controls.Add(Me.tbl106)
        Me.xPanel_Floor.Controls.Add(Me.tbl110)
        Me.xPanel_Floor.Controls.Add(Me.tbl132)
        Me.xPanel_Floor.Controls.Add(Me.tbl118)
        Me.xPanel_Floor.Controls.Add(Me.tbl147)
        Me.xPanel_Floor.Controls.Add(Me.tbl144)
        Me.xPanel_Floor.Controls.Add(Me.tbl121)
        Me.xPanel_Floor.Controls.Add(Me.tbl135)
        Me.xPanel_Floor.Controls.Add(Me.tbl107)
        Me.xPanel_Floor.Controls.Add(Me.tbl109)
        Me.xPanel_Floor.Controls.Add(Me.lbl_select_table)
        Me.xPanel_Floor.Controls.Add(Me.tbl133)
        Me.xPanel_Floor.Controls.Add(Me.tbl119)
        Me.xPanel_Floor.Controls.Add(Me.tbl146)
        Me.xPanel_Floor.Controls.Add(Me.tbl145)
        Me.xPanel_Floor.Controls.Add(Me.tbl120)
        Me.xPanel_Floor.Controls.Add(Me.tbl134)
        Me.xPanel_Floor.Controls.Add(Me.tbl108)
        Me.xPanel_Floor.Controls.Add(Me.tbl1)
        Me.xPanel_Floor.Controls.Add(Me.tbl30)
        Me.xPanel_Floor.Controls.Add(Me.Panel3)
        Me.xPanel_Floor.Controls.Add(Me.tbl29)
        Me.xPanel_Floor.Controls.Add(Me.Label3)
        Me.xPanel_Floor.Controls.Add(Me.tbl28)
        Me.xPanel_Floor.Controls.Add(Me.tbl14)
        Me.xPanel_Floor.Controls.Add(Me.tbl2)
        Me.xPanel_Floor.Controls.Add(Me.tbl40)
        Me.xPanel_Floor.Controls.Add(Me.tbl27)
        Me.xPanel_Floor.Controls.Add(Me.tbl39)
        Me.xPanel_Floor.Controls.Add(Me.tbl3)
        Me.xPanel_Floor.Controls.Add(Me.tbl13)
        Me.xPanel_Floor.Controls.Add(Me.tbl26)
        Me.xPanel_Floor.Controls.Add(Me.tbl15)
        Me.xPanel_Floor.Controls.Add(Me.tbl50)
        Me.xPanel_Floor.Controls.Add(Me.tbl41)
        Me.xPanel_Floor.Controls.Add(Me.tbl25)
        Me.xPanel_Floor.Controls.Add(Me.tbl38)
        Me.xPanel_Floor.Controls.Add(Me.tbl4)
        Me.xPanel_Floor.Controls.Add(Me.tbl12)
        Me.xPanel_Floor.Controls.Add(Me.tbl24)
        Me.xPanel_Floor.Controls.Add(Me.tbl16)
        Me.xPanel_Floor.Controls.Add(Me.tbl49)
        Me.xPanel_Floor.Controls.Add(Me.tbl42)
        Me.xPanel_Floor.Controls.Add(Me.tbl23)
        Me.xPanel_Floor.Controls.Add(Me.tbl37)
        Me.xPanel_Floor.Controls.Add(Me.tbl5)
        Me.xPanel_Floor.Controls.Add(Me.tbl11)
        Me.xPanel_Floor.Controls.Add(Me.tbl31)
        Me.xPanel_Floor.Controls.Add(Me.tbl17)
        Me.xPanel_Floor.Controls.Add(Me.tbl48)
        Me.xPanel_Floor.Controls.Add(Me.tbl43)
        Me.xPanel_Floor.Controls.Add(Me.tbl22)
        Me.xPanel_Floor.Controls.Add(Me.tbl36)
        Me.xPanel_Floor.Controls.Add(Me.tbl6)
        Me.xPanel_Floor.Controls.Add(Me.tbl10)
        Me.xPanel_Floor.Controls.Add(Me.tbl32)
        Me.xPanel_Floor.Controls.Add(Me.tbl18)
        Me.xPanel_Floor.Controls.Add(Me.tbl47)
        Me.xPanel_Floor.Controls.Add(Me.tbl44)
        Me.xPanel_Floor.Controls.Add(Me.tbl21)
        Me.xPanel_Floor.Controls.Add(Me.tbl35)
        Me.xPanel_Floor.Controls.Add(Me.tbl7)
        Me.xPanel_Floor.Controls.Add(Me.tbl9)
        Me.xPanel_Floor.Controls.Add(Me.tbl33)
        Me.xPanel_Floor.Controls.Add(Me.tbl19)
        Me.xPanel_Floor.Controls.Add(Me.tbl46)
        Me.xPanel_Floor.Controls.Add(Me.tbl45)
        Me.xPanel_Floor.Controls.Add(Me.tbl20)
        Me.xPanel_Floor.Controls.Add(Me.tbl34)
        Me.xPanel_Floor.Controls.Add(Me.tbl8)
        Me.xPanel_Floor.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Floor.Name = "xPanel_Floor"
        Me.xPanel_Floor.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_Floor.TabIndex = 864
        '
        'panelToHideFloor
        '
        Me.panelToHideFloor.Location = New System.Drawing.Point(0, 0)
        Me.panelToHideFloor.Name = "panelToHideFloor"
        Me.panelToHideFloor.Size = New System.Drawing.Size(0, 0)
        Me.panelToHideFloor.TabIndex = 927
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button42.BackgroundImage = My.Resources.Resources.gift
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(595, -2)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(36, 53)
        Me.Button42.TabIndex = 926
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button42.UseVisualStyleBackColor = False
        '
        'lblPrinterLogsRight
        '
        Me.lblPrinterLogsRight.AutoSize = True
        Me.lblPrinterLogsRight.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblPrinterLogsRight.ForeColor = System.Drawing.Color.White
        Me.lblPrinterLogsRight.Location = New System.Drawing.Point(1038, 11)
        Me.lblPrinterLogsRight.Name = "lblPrinterLogsRight"
        Me.lblPrinterLogsRight.Size = New System.Drawing.Size(0, 20)
        Me.lblPrinterLogsRight.TabIndex = 925
        '
        'btnPOSSettings
        '
        Me.btnPOSSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnPOSSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPOSSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPOSSettings.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnPOSSettings.ForeColor = System.Drawing.Color.Transparent
        Me.btnPOSSettings.Location = New System.Drawing.Point(575, 654)
        Me.btnPOSSettings.Name = "btnPOSSettings"
        Me.btnPOSSettings.Size = New System.Drawing.Size(64, 37)
        Me.btnPOSSettings.TabIndex = 917
        Me.btnPOSSettings.Text = "Settings"
        Me.btnPOSSettings.UseVisualStyleBackColor = False
        '
        'lblTimeNowFloor
        '
        Me.lblTimeNowFloor.AutoSize = True
        Me.lblTimeNowFloor.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeNowFloor.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblTimeNowFloor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTimeNowFloor.Location = New System.Drawing.Point(375, 14)
        Me.lblTimeNowFloor.Name = "lblTimeNowFloor"
        Me.lblTimeNowFloor.Size = New System.Drawing.Size(0, 37)
        Me.lblTimeNowFloor.TabIndex = 923
        '
        'btnUpdatePOSFront
        '
        Me.btnUpdatePOSFront.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnUpdatePOSFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnUpdatePOSFront.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdatePOSFront.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnUpdatePOSFront.ForeColor = System.Drawing.Color.Transparent
        Me.btnUpdatePOSFront.Location = New System.Drawing.Point(575, 688)
        Me.btnUpdatePOSFront.Name = "btnUpdatePOSFront"
        Me.btnUpdatePOSFront.Size = New System.Drawing.Size(64, 37)
        Me.btnUpdatePOSFront.TabIndex = 861
        Me.btnUpdatePOSFront.Text = "Update"
        Me.btnUpdatePOSFront.UseVisualStyleBackColor = False
        '
        'btnViewOrder_Main
        '
        Me.btnViewOrder_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnViewOrder_Main.BackgroundImage = My.Resources.Resources.icon_View
        Me.btnViewOrder_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnViewOrder_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewOrder_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewOrder_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnViewOrder_Main.Location = New System.Drawing.Point(-1, 654)
        Me.btnViewOrder_Main.Name = "btnViewOrder_Main"
        Me.btnViewOrder_Main.Size = New System.Drawing.Size(51, 71)
        Me.btnViewOrder_Main.TabIndex = 902
        Me.btnViewOrder_Main.Text = "View"
        Me.btnViewOrder_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnViewOrder_Main.UseVisualStyleBackColor = False
        '
        'btnReCallOrder_Main
        '
        Me.btnReCallOrder_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnReCallOrder_Main.BackgroundImage = My.Resources.Resources.icon_Recall
        Me.btnReCallOrder_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReCallOrder_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReCallOrder_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReCallOrder_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnReCallOrder_Main.Location = New System.Drawing.Point(244, 654)
        Me.btnReCallOrder_Main.Name = "btnReCallOrder_Main"
        Me.btnReCallOrder_Main.Size = New System.Drawing.Size(59, 71)
        Me.btnReCallOrder_Main.TabIndex = 915
        Me.btnReCallOrder_Main.Text = "Re-Call"
        Me.btnReCallOrder_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReCallOrder_Main.UseVisualStyleBackColor = False
        '
        'btnTillExpenses_Main
        '
        Me.btnTillExpenses_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnTillExpenses_Main.BackgroundImage = My.Resources.Resources.icon_Expenses
        Me.btnTillExpenses_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTillExpenses_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTillExpenses_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTillExpenses_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnTillExpenses_Main.Location = New System.Drawing.Point(441, 654)
        Me.btnTillExpenses_Main.Name = "btnTillExpenses_Main"
        Me.btnTillExpenses_Main.Size = New System.Drawing.Size(66, 71)
        Me.btnTillExpenses_Main.TabIndex = 914
        Me.btnTillExpenses_Main.Text = "Expense"
        Me.btnTillExpenses_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTillExpenses_Main.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Silver
        Me.Panel23.Location = New System.Drawing.Point(0, 654)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(639, 1)
        Me.Panel23.TabIndex = 916
        '
        'btnTillReport_Main
        '
        Me.btnTillReport_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnTillReport_Main.BackgroundImage = My.Resources.Resources.icon_Till
        Me.btnTillReport_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTillReport_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTillReport_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTillReport_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnTillReport_Main.Location = New System.Drawing.Point(384, 654)
        Me.btnTillReport_Main.Name = "btnTillReport_Main"
        Me.btnTillReport_Main.Size = New System.Drawing.Size(58, 71)
        Me.btnTillReport_Main.TabIndex = 913
        Me.btnTillReport_Main.Text = "Till " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Report"
        Me.btnTillReport_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTillReport_Main.UseVisualStyleBackColor = False
        '
        'btnDeleteOrder_Main
        '
        Me.btnDeleteOrder_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnDeleteOrder_Main.BackgroundImage = My.Resources.Resources.icon_Delete
        Me.btnDeleteOrder_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDeleteOrder_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteOrder_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteOrder_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnDeleteOrder_Main.Location = New System.Drawing.Point(49, 654)
        Me.btnDeleteOrder_Main.Name = "btnDeleteOrder_Main"
        Me.btnDeleteOrder_Main.Size = New System.Drawing.Size(62, 71)
        Me.btnDeleteOrder_Main.TabIndex = 903
        Me.btnDeleteOrder_Main.Text = "Delete"
        Me.btnDeleteOrder_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeleteOrder_Main.UseVisualStyleBackColor = False
        '
        'btn_show_options
        '
        Me.btn_show_options.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn_show_options.BackgroundImage = My.Resources.Resources.icon_OpenTill
        Me.btn_show_options.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_show_options.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_show_options.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btn_show_options.ForeColor = System.Drawing.Color.Transparent
        Me.btn_show_options.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_show_options.Location = New System.Drawing.Point(506, 654)
        Me.btn_show_options.Name = "btn_show_options"
        Me.btn_show_options.Size = New System.Drawing.Size(60, 71)
        Me.btn_show_options.TabIndex = 861
        Me.btn_show_options.Text = "&Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Till"
        Me.btn_show_options.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_show_options.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.Location = New System.Drawing.Point(0, 146)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(638, 1)
        Me.Panel22.TabIndex = 861
        '
        'btnPrinterLogs
        '
        Me.btnPrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnPrinterLogs.BackgroundImage = My.Resources.Resources.icon_Preview
        Me.btnPrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnPrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrinterLogs.Location = New System.Drawing.Point(314, 654)
        Me.btnPrinterLogs.Name = "btnPrinterLogs"
        Me.btnPrinterLogs.Size = New System.Drawing.Size(60, 71)
        Me.btnPrinterLogs.TabIndex = 843
        Me.btnPrinterLogs.Text = "Printer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Logs"
        Me.btnPrinterLogs.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrinterLogs.UseVisualStyleBackColor = False
        '
        'btnMergeOrder_Main
        '
        Me.btnMergeOrder_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnMergeOrder_Main.BackgroundImage = My.Resources.Resources.icon_Merge
        Me.btnMergeOrder_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMergeOrder_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMergeOrder_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMergeOrder_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnMergeOrder_Main.Location = New System.Drawing.Point(120, 654)
        Me.btnMergeOrder_Main.Name = "btnMergeOrder_Main"
        Me.btnMergeOrder_Main.Size = New System.Drawing.Size(57, 71)
        Me.btnMergeOrder_Main.TabIndex = 904
        Me.btnMergeOrder_Main.Text = "Merge"
        Me.btnMergeOrder_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMergeOrder_Main.UseVisualStyleBackColor = False
        '
        'btnSwitch
        '
        Me.btnSwitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSwitch.BackgroundImage = My.Resources.Resources.switch
        Me.btnSwitch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSwitch.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSwitch.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnSwitch.ForeColor = System.Drawing.Color.White
        Me.btnSwitch.Location = New System.Drawing.Point(595, -2)
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.Size = New System.Drawing.Size(36, 53)
        Me.btnSwitch.TabIndex = 861
        Me.btnSwitch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSwitch.UseVisualStyleBackColor = False
        Me.btnSwitch.Visible = False
        '
        'btnGetTakeaway
        '
        Me.btnGetTakeaway.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnGetTakeaway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGetTakeaway.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGetTakeaway.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnGetTakeaway.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnGetTakeaway.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetTakeaway.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.btnGetTakeaway.ForeColor = System.Drawing.Color.Transparent
        Me.btnGetTakeaway.Location = New System.Drawing.Point(379, 57)
        Me.btnGetTakeaway.Name = "btnGetTakeaway"
        Me.btnGetTakeaway.Size = New System.Drawing.Size(259, 90)
        Me.btnGetTakeaway.TabIndex = 758
        Me.btnGetTakeaway.Text = "Get " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Takeaway"
        Me.btnGetTakeaway.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnGetTakeaway.UseVisualStyleBackColor = False
        '
        'btnPayTakeaway
        '
        Me.btnPayTakeaway.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnPayTakeaway.BackgroundImage = My.Resources.Resources.pay_cc
        Me.btnPayTakeaway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPayTakeaway.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPayTakeaway.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPayTakeaway.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPayTakeaway.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayTakeaway.Font = New System.Drawing.Font("Segoe UI", 11.05!)
        Me.btnPayTakeaway.ForeColor = System.Drawing.Color.White
        Me.btnPayTakeaway.Location = New System.Drawing.Point(380, 102)
        Me.btnPayTakeaway.Name = "btnPayTakeaway"
        Me.btnPayTakeaway.Size = New System.Drawing.Size(82, 45)
        Me.btnPayTakeaway.TabIndex = 855
        Me.btnPayTakeaway.Text = "Pay"
        Me.btnPayTakeaway.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPayTakeaway.UseVisualStyleBackColor = False
        Me.btnPayTakeaway.Visible = False
        '
        'tbl101
        '
        Me.tbl101.BackColor = System.Drawing.SystemColors.Control
        Me.tbl101.FlatAppearance.BorderSize = 0
        Me.tbl101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl101.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl101.ForeColor = System.Drawing.Color.Transparent
        Me.tbl101.Location = New System.Drawing.Point(1, 150)
        Me.tbl101.Name = "tbl101"
        Me.tbl101.Size = New System.Drawing.Size(120, 49)
        Me.tbl101.TabIndex = 866
        Me.tbl101.Text = " 101"
        Me.tbl101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl101.UseVisualStyleBackColor = False
        Me.tbl101.Visible = False
        '
        'btnReprintTable_Main
        '
        Me.btnReprintTable_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btnReprintTable_Main.BackgroundImage = My.Resources.Resources.icon_Print
        Me.btnReprintTable_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprintTable_Main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprintTable_Main.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprintTable_Main.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprintTable_Main.Location = New System.Drawing.Point(176, 654)
        Me.btnReprintTable_Main.Name = "btnReprintTable_Main"
        Me.btnReprintTable_Main.Size = New System.Drawing.Size(69, 71)
        Me.btnReprintTable_Main.TabIndex = 910
        Me.btnReprintTable_Main.Text = "Reprint"
        Me.btnReprintTable_Main.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReprintTable_Main.UseVisualStyleBackColor = False
        '
        'tbl130
        '
        Me.tbl130.BackColor = System.Drawing.SystemColors.Control
        Me.tbl130.FlatAppearance.BorderSize = 0
        Me.tbl130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl130.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl130.ForeColor = System.Drawing.Color.Transparent
        Me.tbl130.Location = New System.Drawing.Point(244, 150)
        Me.tbl130.Name = "tbl130"
        Me.tbl130.Size = New System.Drawing.Size(120, 49)
        Me.tbl130.TabIndex = 895
        Me.tbl130.Text = " 130"
        Me.tbl130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl130.UseVisualStyleBackColor = False
        Me.tbl130.Visible = False
        '
        'tbl129
        '
        Me.tbl129.BackColor = System.Drawing.SystemColors.Control
        Me.tbl129.FlatAppearance.BorderSize = 0
        Me.tbl129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl129.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl129.ForeColor = System.Drawing.Color.Transparent
        Me.tbl129.Location = New System.Drawing.Point(244, 150)
        Me.tbl129.Name = "tbl129"
        Me.tbl129.Size = New System.Drawing.Size(120, 49)
        Me.tbl129.TabIndex = 894
        Me.tbl129.Text = " 129"
        Me.tbl129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl129.UseVisualStyleBackColor = False
        Me.tbl129.Visible = False
        '
        'tbl128
        '
        Me.tbl128.BackColor = System.Drawing.SystemColors.Control
        Me.tbl128.FlatAppearance.BorderSize = 0
        Me.tbl128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl128.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl128.ForeColor = System.Drawing.Color.Transparent
        Me.tbl128.Location = New System.Drawing.Point(244, 150)
        Me.tbl128.Name = "tbl128"
        Me.tbl128.Size = New System.Drawing.Size(120, 49)
        Me.tbl128.TabIndex = 893
        Me.tbl128.Text = " 128"
        Me.tbl128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl128.UseVisualStyleBackColor = False
        Me.tbl128.Visible = False
        '
        'tbl114
        '
        Me.tbl114.BackColor = System.Drawing.SystemColors.Control
        Me.tbl114.FlatAppearance.BorderSize = 0
        Me.tbl114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl114.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl114.ForeColor = System.Drawing.Color.Transparent
        Me.tbl114.Location = New System.Drawing.Point(122, 150)
        Me.tbl114.Name = "tbl114"
        Me.tbl114.Size = New System.Drawing.Size(120, 49)
        Me.tbl114.TabIndex = 879
        Me.tbl114.Text = " 114"
        Me.tbl114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl114.UseVisualStyleBackColor = False
        Me.tbl114.Visible = False
        '
        'xPanel_covers
        '
        Me.xPanel_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.xPanel_covers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_covers.Controls.Add(Me.lblTableForCovers)
        Me.xPanel_covers.Controls.Add(Me.btn_20_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_19_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_18_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_17_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_16_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_15_covers)
        Me.xPanel_covers.Controls.Add(Me.Label52)
        Me.xPanel_covers.Controls.Add(Me.btnCancel_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_Other_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_2_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_7_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_3_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_14_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_1_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_8_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_6_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_13_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_10_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_9_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_5_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_12_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_11_covers)
        Me.xPanel_covers.Controls.Add(Me.btn_4_covers)
        Me.xPanel_covers.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_covers.Name = "xPanel_covers"
        Me.xPanel_covers.Size = New System.Drawing.Size(360, 723)
        Me.xPanel_covers.TabIndex = 884
        '
        'lblTableForCovers
        '
        Me.lblTableForCovers.AutoSize = True
        Me.lblTableForCovers.BackColor = System.Drawing.Color.Transparent
        Me.lblTableForCovers.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.lblTableForCovers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblTableForCovers.Location = New System.Drawing.Point(5, 8)
        Me.lblTableForCovers.Name = "lblTableForCovers"
        Me.lblTableForCovers.Size = New System.Drawing.Size(74, 23)
        Me.lblTableForCovers.TabIndex = 777
        Me.lblTableForCovers.Text = "Table 12"
        '
        'btn_20_covers
        '
        Me.btn_20_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_20_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_20_covers.FlatAppearance.BorderSize = 0
        Me.btn_20_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_20_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_20_covers.ForeColor = System.Drawing.Color.White
        Me.btn_20_covers.Location = New System.Drawing.Point(130, 466)
        Me.btn_20_covers.Name = "btn_20_covers"
        Me.btn_20_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_20_covers.TabIndex = 776
        Me.btn_20_covers.Text = "20"
        Me.btn_20_covers.UseVisualStyleBackColor = False
        '
        'btn_19_covers
        '
        Me.btn_19_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_19_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_19_covers.FlatAppearance.BorderSize = 0
        Me.btn_19_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_19_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_19_covers.ForeColor = System.Drawing.Color.White
        Me.btn_19_covers.Location = New System.Drawing.Point(27, 466)
        Me.btn_19_covers.Name = "btn_19_covers"
        Me.btn_19_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_19_covers.TabIndex = 775
        Me.btn_19_covers.Text = "19"
        Me.btn_19_covers.UseVisualStyleBackColor = False
        '
        'btn_18_covers
        '
        Me.btn_18_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_18_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_18_covers.FlatAppearance.BorderSize = 0
        Me.btn_18_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_18_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_18_covers.ForeColor = System.Drawing.Color.White
        Me.btn_18_covers.Location = New System.Drawing.Point(233, 395)
        Me.btn_18_covers.Name = "btn_18_covers"
        Me.btn_18_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_18_covers.TabIndex = 774
        Me.btn_18_covers.Text = "18"
        Me.btn_18_covers.UseVisualStyleBackColor = False
        '
        'btn_17_covers
        '
        Me.btn_17_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_17_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_17_covers.FlatAppearance.BorderSize = 0
        Me.btn_17_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_17_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_17_covers.ForeColor = System.Drawing.Color.White
        Me.btn_17_covers.Location = New System.Drawing.Point(130, 395)
        Me.btn_17_covers.Name = "btn_17_covers"
        Me.btn_17_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_17_covers.TabIndex = 773
        Me.btn_17_covers.Text = "17"
        Me.btn_17_covers.UseVisualStyleBackColor = False
        '
        'btn_16_covers
        '
        Me.btn_16_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_16_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_16_covers.FlatAppearance.BorderSize = 0
        Me.btn_16_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_16_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_16_covers.ForeColor = System.Drawing.Color.White
        Me.btn_16_covers.Location = New System.Drawing.Point(27, 395)
        Me.btn_16_covers.Name = "btn_16_covers"
        Me.btn_16_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_16_covers.TabIndex = 772
        Me.btn_16_covers.Text = "16"
        Me.btn_16_covers.UseVisualStyleBackColor = False
        '
        'btn_15_covers
        '
        Me.btn_15_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_15_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_15_covers.FlatAppearance.BorderSize = 0
        Me.btn_15_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_15_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_15_covers.ForeColor = System.Drawing.Color.White
        Me.btn_15_covers.Location = New System.Drawing.Point(233, 324)
        Me.btn_15_covers.Name = "btn_15_covers"
        Me.btn_15_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_15_covers.TabIndex = 771
        Me.btn_15_covers.Text = "15"
        Me.btn_15_covers.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(238, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(105, 21)
        Me.Label52.TabIndex = 770
        Me.Label52.Text = "Enter Covers: "
        '
        'btnCancel_covers
        '
        Me.btnCancel_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCancel_covers.FlatAppearance.BorderSize = 0
        Me.btnCancel_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_covers.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.btnCancel_covers.ForeColor = System.Drawing.Color.White
        Me.btnCancel_covers.Location = New System.Drawing.Point(0, 571)
        Me.btnCancel_covers.Name = "btnCancel_covers"
        Me.btnCancel_covers.Size = New System.Drawing.Size(360, 151)
        Me.btnCancel_covers.TabIndex = 769
        Me.btnCancel_covers.Text = "0 Covers"
        Me.btnCancel_covers.UseVisualStyleBackColor = False
        '
        'btn_Other_covers
        '
        Me.btn_Other_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Other_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_Other_covers.FlatAppearance.BorderSize = 0
        Me.btn_Other_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Other_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Other_covers.ForeColor = System.Drawing.Color.White
        Me.btn_Other_covers.Location = New System.Drawing.Point(233, 466)
        Me.btn_Other_covers.Name = "btn_Other_covers"
        Me.btn_Other_covers.Size = New System.Drawing.Size(124, 109)
        Me.btn_Other_covers.TabIndex = 768
        Me.btn_Other_covers.Text = "Other"
        Me.btn_Other_covers.UseVisualStyleBackColor = False
        '
        'btn_2_covers
        '
        Me.btn_2_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2_covers.FlatAppearance.BorderSize = 0
        Me.btn_2_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_covers.ForeColor = System.Drawing.Color.White
        Me.btn_2_covers.Location = New System.Drawing.Point(130, 40)
        Me.btn_2_covers.Name = "btn_2_covers"
        Me.btn_2_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_2_covers.TabIndex = 761
        Me.btn_2_covers.Text = "2"
        Me.btn_2_covers.UseVisualStyleBackColor = False
        '
        'btn_7_covers
        '
        Me.btn_7_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7_covers.FlatAppearance.BorderSize = 0
        Me.btn_7_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
