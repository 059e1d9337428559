Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(808, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 17)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = "Picture"
        Me.Label31.Visible = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTableCart.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgTableCart.Location = New System.Drawing.Point(619, 40)
        Me.dgTableCart.Name = "dgTableCart"
        Me.dgTableCart.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dgTableCart.RowTemplate.Height = 75
        Me.dgTableCart.Size = New System.Drawing.Size(379, 690)
        Me.dgTableCart.TabIndex = 881
        Me.dgTableCart.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(240, 391)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 21)
        Me.Label22.TabIndex = 886
        Me.Label22.Text = "Pay"
        '
        'btnPayTableOrder
        '
        Me.btnPayTableOrder.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnPayTableOrder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPayTableOrder.FlatAppearance.BorderSize = 0
        Me.btnPayTableOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayTableOrder.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPayTableOrder.ForeColor = System.Drawing.Color.White
        Me.btnPayTableOrder.Image = My.Resources.Resources.PayOrder1
        Me.btnPayTableOrder.Location = New System.Drawing.Point(193, 259)
        Me.btnPayTableOrder.Name = "btnPayTableOrder"
        Me.btnPayTableOrder.Size = New System.Drawing.Size(128, 128)
        Me.btnPayTableOrder.TabIndex = 885
        Me.btnPayTableOrder.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(463, 391)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 21)
        Me.Label19.TabIndex = 882
        Me.Label19.Text = "Print"
        '
        'btnCancelTableOptions
        '
        Me.btnCancelTableOptions.BackColor = System.Drawing.Color.White
        Me.btnCancelTableOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCancelTableOptions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancelTableOptions.FlatAppearance.BorderSize = 0
        Me.btnCancelTableOptions.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancelTableOptions.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnCancelTableOptions.ForeColor = System.Drawing.Color.Black
        Me.btnCancelTableOptions.Location = New System.Drawing.Point(53, -1)
        Me.btnCancelTableOptions.Name = "btnCancelTableOptions"
        Me.btnCancelTableOptions.Size = New System.Drawing.Size(125, 75)
        Me.btnCancelTableOptions.TabIndex = 862
        Me.btnCancelTableOptions.Text = " Back to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Floor Map"
        Me.btnCancelTableOptions.UseVisualStyleBackColor = False
        '
        'btnPrintBill
        '
        Me.btnPrintBill.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnPrintBill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintBill.FlatAppearance.BorderSize = 0
        Me.btnPrintBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintBill.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPrintBill.ForeColor = System.Drawing.Color.White
        Me.btnPrintBill.Image = My.Resources.Resources.print_bill
        Me.btnPrintBill.Location = New System.Drawing.Point(422, 259)
        Me.btnPrintBill.Name = "btnPrintBill"
        Me.btnPrintBill.Size = New System.Drawing.Size(128, 128)
        Me.btnPrintBill.TabIndex = 877
        Me.btnPrintBill.UseVisualStyleBackColor = False
        '
        'lblTableTotal
        '
        Me.lblTableTotal.AutoSize = True
        Me.lblTableTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTableTotal.Font = New System.Drawing.Font("Segoe UI", 52.0!)
        Me.lblTableTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblTableTotal.Location = New System.Drawing.Point(217, 99)
        Me.lblTableTotal.Name = "lblTableTotal"
        Me.lblTableTotal.Size = New System.Drawing.Size(283, 93)
        Me.lblTableTotal.TabIndex = 768
        Me.lblTableTotal.Text = "$101.00"
        '
        'xPanel_Split
        '
        Me.xPanel_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Split.Controls.Add(Me.Panel26)
        Me.xPanel_Split.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Split.Name = "xPanel_Split"
        Me.xPanel_Split.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_Split.TabIndex = 882
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel26.Controls.Add(Me.pnlHideSplit)
        Me.Panel26.Controls.Add(Me.btnCalculatorEqual)
        Me.Panel26.Controls.Add(Me.Label185)
        Me.Panel26.Controls.Add(Me.btnCloseSplitBill)
        Me.Panel26.Controls.Add(Me.btnPartialPayEftpos)
        Me.Panel26.Controls.Add(Me.btnCASH_Split)
        Me.Panel26.Controls.Add(Me.btnPartialPayAmex)
        Me.Panel26.Controls.Add(Me.btnEFTPOS_Split)
        Me.Panel26.Controls.Add(Me.btnPartialPayMastercard)
        Me.Panel26.Controls.Add(Me.btnAMEX_Split)
        Me.Panel26.Controls.Add(Me.Label71)
        Me.Panel26.Controls.Add(Me.btnMasterCard_Split)
        Me.Panel26.Controls.Add(Me.btnPartialPayVisa)
        Me.Panel26.Controls.Add(Me.btnVisa_Split)
        Me.Panel26.Controls.Add(Me.btnCalculator)
        Me.Panel26.Controls.Add(Me.dgSplitMain)
        Me.Panel26.Controls.Add(Me.btnPartialPay)
        Me.Panel26.Controls.Add(Me.Panel6)
        Me.Panel26.Controls.Add(Me.lblLocked)
        Me.Panel26.Controls.Add(Me.btnBill_1)
        Me.Panel26.Controls.Add(Me.Label54)
        Me.Panel26.Controls.Add(Me.btnBill_2)
        Me.Panel26.Controls.Add(Me.lblSplitSelectedBill)
        Me.Panel26.Controls.Add(Me.btnBill_3)
        Me.Panel26.Controls.Add(Me.Label53)
        Me.Panel26.Controls.Add(Me.btnBill_4)
        Me.Panel26.Controls.Add(Me.dgSplitSmall)
        Me.Panel26.Controls.Add(Me.lblSplitOrderTotal)
        Me.Panel26.Controls.Add(Me.Panel7)
        Me.Panel26.Controls.Add(Me.Label51)
        Me.Panel26.Controls.Add(Me.lblError)
        Me.Panel26.Location = New System.Drawing.Point(18, 15)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(961, 690)
        Me.Panel26.TabIndex = 905
        '
        'pnlHideSplit
        '
        Me.pnlHideSplit.Location = New System.Drawing.Point(0, 0)
        Me.pnlHideSplit.Name = "pnlHideSplit"
        Me.pnlHideSplit.Size = New System.Drawing.Size(961, 690)
        Me.pnlHideSplit.TabIndex = 906
        '
        'btnCalculatorEqual
        '
        Me.btnCalculatorEqual.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculatorEqual.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCalculatorEqual.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculatorEqual.FlatAppearance.BorderSize = 2
        Me.btnCalculatorEqual.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCalculatorEqual.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCalculatorEqual.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCalculatorEqual.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnCalculatorEqual.ForeColor = System.Drawing.Color.Transparent
        Me.btnCalculatorEqual.Location = New System.Drawing.Point(141, 568)
        Me.btnCalculatorEqual.Name = "btnCalculatorEqual"
        Me.btnCalculatorEqual.Size = New System.Drawing.Size(152, 67)
        Me.btnCalculatorEqual.TabIndex = 906
        Me.btnCalculatorEqual.Text = "Equal Split"
        Me.btnCalculatorEqual.UseVisualStyleBackColor = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label185.ForeColor = System.Drawing.Color.Silver
        Me.Label185.Location = New System.Drawing.Point(505, 608)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(113, 20)
        Me.Label185.TabIndex = 905
        Me.Label185.Text = "Partial payment"
        '
        'btnCloseSplitBill
        '
        Me.btnCloseSplitBill.BackColor = System.Drawing.Color.White
        Me.btnCloseSplitBill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseSplitBill.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseSplitBill.FlatAppearance.BorderSize = 0
        Me.btnCloseSplitBill.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseSplitBill.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseSplitBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseSplitBill.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseSplitBill.ForeColor = System.Drawing.Color.Black
        Me.btnCloseSplitBill.Location = New System.Drawing.Point(14, 16)
        Me.btnCloseSplitBill.Name = "btnCloseSplitBill"
        Me.btnCloseSplitBill.Size = New System.Drawing.Size(279, 44)
        Me.btnCloseSplitBill.TabIndex = 893
        Me.btnCloseSplitBill.Text = "Cancel"
        Me.btnCloseSplitBill.UseVisualStyleBackColor = False
        '
        'btnPartialPayEftpos
        '
        Me.btnPartialPayEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayEftpos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPartialPayEftpos.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayEftpos.FlatAppearance.BorderSize = 2
        Me.btnPartialPayEftpos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayEftpos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPartialPayEftpos.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPartialPayEftpos.ForeColor = System.Drawing.Color.Transparent
        Me.btnPartialPayEftpos.Location = New System.Drawing.Point(514, 571)
        Me.btnPartialPayEftpos.Name = "btnPartialPayEftpos"
        Me.btnPartialPayEftpos.Size = New System.Drawing.Size(105, 34)
        Me.btnPartialPayEftpos.TabIndex = 904
        Me.btnPartialPayEftpos.Text = "Eftpos"
        Me.btnPartialPayEftpos.UseVisualStyleBackColor = False
        Me.btnPartialPayEftpos.Visible = False
        '
        'btnCASH_Split
        '
        Me.btnCASH_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCASH_Split.BackgroundImage = My.Resources.Resources.payCash
        Me.btnCASH_Split.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCASH_Split.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCASH_Split.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCASH_Split.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnCASH_Split.ForeColor = System.Drawing.Color.White
        Me.btnCASH_Split.Location = New System.Drawing.Point(791, 400)
        Me.btnCASH_Split.Name = "btnCASH_Split"
        Me.btnCASH_Split.Size = New System.Drawing.Size(117, 105)
        Me.btnCASH_Split.TabIndex = 7
        Me.btnCASH_Split.Text = "Cash"
        Me.btnCASH_Split.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCASH_Split.UseVisualStyleBackColor = False
        '
        'btnPartialPayAmex
        '
        Me.btnPartialPayAmex.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayAmex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPartialPayAmex.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayAmex.FlatAppearance.BorderSize = 2
        Me.btnPartialPayAmex.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayAmex.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayAmex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPartialPayAmex.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPartialPayAmex.ForeColor = System.Drawing.Color.Transparent
        Me.btnPartialPayAmex.Location = New System.Drawing.Point(418, 571)
        Me.btnPartialPayAmex.Name = "btnPartialPayAmex"
        Me.btnPartialPayAmex.Size = New System.Drawing.Size(97, 34)
        Me.btnPartialPayAmex.TabIndex = 903
        Me.btnPartialPayAmex.Text = "AMEX"
        Me.btnPartialPayAmex.UseVisualStyleBackColor = False
        Me.btnPartialPayAmex.Visible = False
        '
        'btnEFTPOS_Split
        '
        Me.btnEFTPOS_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnEFTPOS_Split.BackgroundImage = My.Resources.Resources.eftpos
        Me.btnEFTPOS_Split.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEFTPOS_Split.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEFTPOS_Split.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEFTPOS_Split.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnEFTPOS_Split.ForeColor = System.Drawing.Color.White
        Me.btnEFTPOS_Split.Location = New System.Drawing.Point(673, 400)
        Me.btnEFTPOS_Split.Name = "btnEFTPOS_Split"
        Me.btnEFTPOS_Split.Size = New System.Drawing.Size(117, 105)
        Me.btnEFTPOS_Split.TabIndex = 5
        Me.btnEFTPOS_Split.Text = "Eftpos"
        Me.btnEFTPOS_Split.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnEFTPOS_Split.UseVisualStyleBackColor = False
        '
        'btnPartialPayMastercard
        '
        Me.btnPartialPayMastercard.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayMastercard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPartialPayMastercard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayMastercard.FlatAppearance.BorderSize = 2
        Me.btnPartialPayMastercard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayMastercard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayMastercard.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPartialPayMastercard.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPartialPayMastercard.ForeColor = System.Drawing.Color.Transparent
        Me.btnPartialPayMastercard.Location = New System.Drawing.Point(514, 538)
        Me.btnPartialPayMastercard.Name = "btnPartialPayMastercard"
        Me.btnPartialPayMastercard.Size = New System.Drawing.Size(105, 34)
        Me.btnPartialPayMastercard.TabIndex = 902
        Me.btnPartialPayMastercard.Text = "Mastercard"
        Me.btnPartialPayMastercard.UseVisualStyleBackColor = False
        Me.btnPartialPayMastercard.Visible = False
        '
        'btnAMEX_Split
        '
        Me.btnAMEX_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAMEX_Split.BackgroundImage = My.Resources.Resources.amex
        Me.btnAMEX_Split.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAMEX_Split.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAMEX_Split.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAMEX_Split.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAMEX_Split.ForeColor = System.Drawing.Color.White
        Me.btnAMEX_Split.Location = New System.Drawing.Point(673, 343)
        Me.btnAMEX_Split.Name = "btnAMEX_Split"
        Me.btnAMEX_Split.Size = New System.Drawing.Size(235, 56)
        Me.btnAMEX_Split.TabIndex = 726
        Me.btnAMEX_Split.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAMEX_Split.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(340, 492)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(251, 40)
        Me.Label71.TabIndex = 901
        Me.Label71.Text = "Use these buttons if person is paying" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "because S/he is leaving.."
        '
        'btnMasterCard_Split
        '
        Me.btnMasterCard_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMasterCard_Split.BackgroundImage = My.Resources.Resources.MasterCard
        Me.btnMasterCard_Split.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMasterCard_Split.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnMasterCard_Split.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMasterCard_Split.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterCard_Split.ForeColor = System.Drawing.Color.White
        Me.btnMasterCard_Split.Location = New System.Drawing.Point(673, 286)
        Me.btnMasterCard_Split.Name = "btnMasterCard_Split"
        Me.btnMasterCard_Split.Size = New System.Drawing.Size(235, 56)
        Me.btnMasterCard_Split.TabIndex = 727
        Me.btnMasterCard_Split.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMasterCard_Split.UseVisualStyleBackColor = False
        '
        'btnPartialPayVisa
        '
        Me.btnPartialPayVisa.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayVisa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPartialPayVisa.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPayVisa.FlatAppearance.BorderSize = 2
        Me.btnPartialPayVisa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayVisa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPayVisa.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPartialPayVisa.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPartialPayVisa.ForeColor = System.Drawing.Color.Transparent
        Me.btnPartialPayVisa.Location = New System.Drawing.Point(418, 538)
        Me.btnPartialPayVisa.Name = "btnPartialPayVisa"
        Me.btnPartialPayVisa.Size = New System.Drawing.Size(97, 34)
        Me.btnPartialPayVisa.TabIndex = 900
        Me.btnPartialPayVisa.Text = "VISA"
        Me.btnPartialPayVisa.UseVisualStyleBackColor = False
        Me.btnPartialPayVisa.Visible = False
        '
        'btnVisa_Split
        '
        Me.btnVisa_Split.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnVisa_Split.BackgroundImage = My.Resources.Resources.visa
        Me.btnVisa_Split.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVisa_Split.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVisa_Split.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisa_Split.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisa_Split.ForeColor = System.Drawing.Color.White
        Me.btnVisa_Split.Location = New System.Drawing.Point(673, 229)
        Me.btnVisa_Split.Name = "btnVisa_Split"
        Me.btnVisa_Split.Size = New System.Drawing.Size(235, 56)
        Me.btnVisa_Split.TabIndex = 728
        Me.btnVisa_Split.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVisa_Split.UseVisualStyleBackColor = False
        '
        'btnCalculator
        '
        Me.btnCalculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnCalculator.BackgroundImage = My.Resources.Resources.calculator_
        Me.btnCalculator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCalculator.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculator.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculator.ForeColor = System.Drawing.Color.White
        Me.btnCalculator.Location = New System.Drawing.Point(69, 568)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(50, 60)
        Me.btnCalculator.TabIndex = 899
        Me.btnCalculator.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCalculator.UseVisualStyleBackColor = False
        '
        'dgSplitMain
        '
        Me.dgSplitMain.AllowDrop = True
        Me.dgSplitMain.AllowUserToAddRows = False
        Me.dgSplitMain.AllowUserToDeleteRows = False
        Me.dgSplitMain.AllowUserToOrderColumns = True
        Me.dgSplitMain.AllowUserToResizeColumns = False
        Me.dgSplitMain.AllowUserToResizeRows = False
        Me.dgSplitMain.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgSplitMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSplitMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSplitMain.ColumnHeadersVisible = False
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSplitMain.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgSplitMain.Location = New System.Drawing.Point(14, 105)
        Me.dgSplitMain.Name = "dgSplitMain"
        Me.dgSplitMain.ReadOnly = True
        Me.dgSplitMain.RowHeadersVisible = False
        Me.dgSplitMain.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dgSplitMain.RowTemplate.Height = 75
        Me.dgSplitMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSplitMain.Size = New System.Drawing.Size(279, 376)
        Me.dgSplitMain.TabIndex = 883
        '
        'btnPartialPay
        '
        Me.btnPartialPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPartialPay.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPartialPay.FlatAppearance.BorderSize = 2
        Me.btnPartialPay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPartialPay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPartialPay.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPartialPay.ForeColor = System.Drawing.Color.Transparent
        Me.btnPartialPay.Location = New System.Drawing.Point(340, 538)
        Me.btnPartialPay.Name = "btnPartialPay"
        Me.btnPartialPay.Size = New System.Drawing.Size(81, 67)
        Me.btnPartialPay.TabIndex = 898
        Me.btnPartialPay.Text = "Cash"
        Me.btnPartialPay.UseVisualStyleBackColor = False
        Me.btnPartialPay.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Location = New System.Drawing.Point(14, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(279, 36)
        Me.Panel6.TabIndex = 882
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(831, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 17)
        Me.Label37.TabIndex = 190
        Me.Label37.Text = "|"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(791, 9)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(11, 17)
        Me.Label38.TabIndex = 189
        Me.Label38.Text = "|"
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(206, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 20)
        Me.Label39.TabIndex = 188
        Me.Label39.Text = "Total"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(176, 5)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 20)
        Me.Label40.TabIndex = 187
        Me.Label40.Text = "Qty"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(808, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(86, 17)
        Me.Label41.TabIndex = 186
        Me.Label41.Text = "Sell (inc. GST)"
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(807, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 17)
        Me.Label42.TabIndex = 185
        Me.Label42.Text = "Stock"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(831, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(42, 17)
        Me.Label43.TabIndex = 184
        Me.Label43.Text = "Line 1"
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(4, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(85, 20)
        Me.Label44.TabIndex = 183
        Me.Label44.Text = "Description"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(808, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 17)
        Me.Label45.TabIndex = 175
        Me.Label45.Text = "Picture"
        Me.Label45.Visible = False
        '
        'lblLocked
        '
        Me.lblLocked.AutoSize = True
        Me.lblLocked.BackColor = System.Drawing.Color.Transparent
        Me.lblLocked.Font = New System.Drawing.Font("Segoe UI", 28.75!)
        Me.lblLocked.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLocked.Location = New System.Drawing.Point(696, 93)
        Me.lblLocked.Name = "lblLocked"
        Me.lblLocked.Size = New System.Drawing.Size(164, 52)
        Me.lblLocked.TabIndex = 897
        Me.lblLocked.Text = "LOCKED"
        '
        'btnBill_1
        '
        Me.btnBill_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnBill_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBill_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_1.FlatAppearance.BorderSize = 2
        Me.btnBill_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBill_1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnBill_1.ForeColor = System.Drawing.Color.Transparent
        Me.btnBill_1.Location = New System.Drawing.Point(340, 15)
        Me.btnBill_1.Name = "btnBill_1"
        Me.btnBill_1.Size = New System.Drawing.Size(65, 46)
        Me.btnBill_1.TabIndex = 884
        Me.btnBill_1.Text = "Bill 1"
        Me.btnBill_1.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(341, 416)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 17)
        Me.Label54.TabIndex = 896
        Me.Label54.Text = "Selected Bill:"
        '
        'btnBill_2
        '
        Me.btnBill_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBill_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_2.FlatAppearance.BorderSize = 2
        Me.btnBill_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBill_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnBill_2.ForeColor = System.Drawing.Color.Transparent
        Me.btnBill_2.Location = New System.Drawing.Point(411, 15)
        Me.btnBill_2.Name = "btnBill_2"
        Me.btnBill_2.Size = New System.Drawing.Size(65, 46)
        Me.btnBill_2.TabIndex = 885
        Me.btnBill_2.Text = "Bill 2"
        Me.btnBill_2.UseVisualStyleBackColor = False
        '
        'lblSplitSelectedBill
        '
        Me.lblSplitSelectedBill.AutoSize = True
        Me.lblSplitSelectedBill.BackColor = System.Drawing.Color.Transparent
        Me.lblSplitSelectedBill.Font = New System.Drawing.Font("Segoe UI", 18.75!)
        Me.lblSplitSelectedBill.ForeColor = System.Drawing.Color.White
        Me.lblSplitSelectedBill.Location = New System.Drawing.Point(348, 431)
        Me.lblSplitSelectedBill.Name = "lblSplitSelectedBill"
        Me.lblSplitSelectedBill.Size = New System.Drawing.Size(85, 35)
        Me.lblSplitSelectedBill.TabIndex = 895
        Me.lblSplitSelectedBill.Text = "$22.00"
        '
        'btnBill_3
        '
        Me.btnBill_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBill_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_3.FlatAppearance.BorderSize = 2
        Me.btnBill_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBill_3.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnBill_3.ForeColor = System.Drawing.Color.Transparent
        Me.btnBill_3.Location = New System.Drawing.Point(482, 15)
        Me.btnBill_3.Name = "btnBill_3"
        Me.btnBill_3.Size = New System.Drawing.Size(65, 46)
        Me.btnBill_3.TabIndex = 886
        Me.btnBill_3.Text = "Bill 3"
        Me.btnBill_3.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(21, 482)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 20)
        Me.Label53.TabIndex = 894
        Me.Label53.Text = "Bill Total:"
        '
        'btnBill_4
        '
        Me.btnBill_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBill_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBill_4.FlatAppearance.BorderSize = 2
        Me.btnBill_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBill_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBill_4.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnBill_4.ForeColor = System.Drawing.Color.Transparent
        Me.btnBill_4.Location = New System.Drawing.Point(553, 15)
        Me.btnBill_4.Name = "btnBill_4"
        Me.btnBill_4.Size = New System.Drawing.Size(65, 46)
        Me.btnBill_4.TabIndex = 887
        Me.btnBill_4.Text = "Bill 4"
        Me.btnBill_4.UseVisualStyleBackColor = False
        '
        'dgSplitSmall
        '
        Me.dgSplitSmall.AllowDrop = True
        Me.dgSplitSmall.AllowUserToAddRows = False
        Me.dgSplitSmall.AllowUserToDeleteRows = False
        Me.dgSplitSmall.AllowUserToOrderColumns = True
        Me.dgSplitSmall.AllowUserToResizeColumns = False
        Me.dgSplitSmall.AllowUserToResizeRows = False
        Me.dgSplitSmall.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgSplitSmall.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSplitSmall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSplitSmall.ColumnHeadersVisible = False
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSplitSmall.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgSplitSmall.Location = New System.Drawing.Point(340, 105)
        Me.dgSplitSmall.Name = "dgSplitSmall"
        Me.dgSplitSmall.ReadOnly = True
        Me.dgSplitSmall.RowHeadersVisible = False
        Me.dgSplitSmall.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.dgSplitSmall.RowTemplate.Height = 75
        Me.dgSplitSmall.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSplitSmall.Size = New System.Drawing.Size(279, 301)
        Me.dgSplitSmall.TabIndex = 889
        '
        'lblSplitOrderTotal
        '
        Me.lblSplitOrderTotal.AutoSize = True
        Me.lblSplitOrderTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblSplitOrderTotal.Font = New System.Drawing.Font("Segoe UI", 28.75!)
        Me.lblSplitOrderTotal.ForeColor = System.Drawing.Color.White
        Me.lblSplitOrderTotal.Location = New System.Drawing.Point(16, 492)
        Me.lblSplitOrderTotal.Name = "lblSplitOrderTotal"
        Me.lblSplitOrderTotal.Size = New System.Drawing.Size(157, 52)
        Me.lblSplitOrderTotal.TabIndex = 892
        Me.lblSplitOrderTotal.Text = "$104.95"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label33)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.Label46)
        Me.Panel7.Controls.Add(Me.Label47)
        Me.Panel7.Controls.Add(Me.Label48)
        Me.Panel7.Controls.Add(Me.Label49)
        Me.Panel7.Controls.Add(Me.Label50)
        Me.Panel7.Location = New System.Drawing.Point(340, 67)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(279, 36)
        Me.Panel7.TabIndex = 888
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(831, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 17)
        Me.Label33.TabIndex = 190
        Me.Label33.Text = "|"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(791, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 17)
        Me.Label34.TabIndex = 189
        Me.Label34.Text = "|"
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label35.ForeColor = System.Drawing.Color.DarkGray
        Me.Label35.Location = New System.Drawing.Point(206, 5)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 20)
        Me.Label35.TabIndex = 188
        Me.Label35.Text = "Total"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label36.ForeColor = System.Drawing.Color.DarkGray
        Me.Label36.Location = New System.Drawing.Point(176, 5)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 20)
        Me.Label36.TabIndex = 187
        Me.Label36.Text = "Qty"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(808, 10)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 17)
        Me.Label46.TabIndex = 186
        Me.Label46.Text = "Sell (inc. GST)"
        Me.Label46.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(807, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(39, 17)
        Me.Label47.TabIndex = 185
        Me.Label47.Text = "Stock"
        Me.Label47.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(831, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 17)
        Me.Label48.TabIndex = 184
        Me.Label48.Text = "Line 1"
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label49.ForeColor = System.Drawing.Color.DarkGray
        Me.Label49.Location = New System.Drawing.Point(4, 5)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 20)
        Me.Label49.TabIndex = 183
        Me.Label49.Text = "Description"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(808, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(47, 17)
        Me.Label50.TabIndex = 175
        Me.Label50.Text = "Picture"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DarkGray
        Me.Label51.Location = New System.Drawing.Point(687, 538)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(209, 51)
        Me.Label51.TabIndex = 891
        Me.Label51.Text = "Select a Bill (1, 2, 3 or 4) then click " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an Item from the Main Bill to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move it to you" & _
            "r desired bill..."
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.BackColor = System.Drawing.Color.Transparent
        Me.lblError.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblError.ForeColor = System.Drawing.Color.White
        Me.lblError.Location = New System.Drawing.Point(686, 517)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(87, 20)
        Me.lblError.TabIndex = 890
        Me.lblError.Text = "Instructions:"
        '
        'xPanel_Login
        '
        Me.xPanel_Login.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.xPanel_Login.Controls.Add(Me.btnCancel_Login)
        Me.xPanel_Login.Controls.Add(Me.Panel10)
        Me.xPanel_Login.Controls.Add(Me.lblWrongPass)
        Me.xPanel_Login.Controls.Add(Me.lblLogin)
        Me.xPanel_Login.Controls.Add(Me.btn_0_login)
        Me.xPanel_Login.Controls.Add(Me.btn_1_login)
        Me.xPanel_Login.Controls.Add(Me.btn_6_login)
        Me.xPanel_Login.Controls.Add(Me.btnClear)
        Me.xPanel_Login.Controls.Add(Me.btn_2_login)
        Me.xPanel_Login.Controls.Add(Me.btn_7_login)
        Me.xPanel_Login.Controls.Add(Me.btn_5_login)
        Me.xPanel_Login.Controls.Add(Me.btnLogin)
        Me.xPanel_Login.Controls.Add(Me.btn_3_login)
        Me.xPanel_Login.Controls.Add(Me.btn_8_login)
        Me.xPanel_Login.Controls.Add(Me.btn_4_login)
        Me.xPanel_Login.Controls.Add(Me.btn_9_login)
        Me.xPanel_Login.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Login.Name = "xPanel_Login"
        Me.xPanel_Login.Size = New System.Drawing.Size(817, 536)
        Me.xPanel_Login.TabIndex = 883
        '
        'btnCancel_Login
        '
        Me.btnCancel_Login.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCancel_Login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Login.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCancel_Login.FlatAppearance.BorderSize = 0
        Me.btnCancel_Login.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_Login.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_Login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Login.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnCancel_Login.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Login.Location = New System.Drawing.Point(240, 424)
        Me.btnCancel_Login.Name = "btnCancel_Login"
        Me.btnCancel_Login.Size = New System.Drawing.Size(125, 67)
        Me.btnCancel_Login.TabIndex = 832
        Me.btnCancel_Login.Text = "Back to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Floor Map"
        Me.btnCancel_Login.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel_Login.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel10.Controls.Add(Me.lblNumberEntered)
        Me.Panel10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel10.Location = New System.Drawing.Point(237, 43)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(379, 41)
        Me.Panel10.TabIndex = 759
        '
        'lblNumberEntered
        '
        Me.lblNumberEntered.AutoSize = True
        Me.lblNumberEntered.BackColor = System.Drawing.Color.Transparent
        Me.lblNumberEntered.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberEntered.ForeColor = System.Drawing.Color.White
        Me.lblNumberEntered.Location = New System.Drawing.Point(1, 2)
        Me.lblNumberEntered.Name = "lblNumberEntered"
        Me.lblNumberEntered.Size = New System.Drawing.Size(0, 25)
        Me.lblNumberEntered.TabIndex = 830
        '
        'lblWrongPass
        '
        Me.lblWrongPass.AutoSize = True
        Me.lblWrongPass.BackColor = System.Drawing.Color.Transparent
        Me.lblWrongPass.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblWrongPass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblWrongPass.Location = New System.Drawing.Point(472, 493)
        Me.lblWrongPass.Name = "lblWrongPass"
        Me.lblWrongPass.Size = New System.Drawing.Size(145, 21)
        Me.lblWrongPass.TabIndex = 755
        Me.lblWrongPass.Text = "Incorrect Password."
        Me.lblWrongPass.Visible = False
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.BackColor = System.Drawing.Color.Transparent
        Me.lblLogin.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblLogin.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblLogin.Location = New System.Drawing.Point(237, 17)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(49, 21)
        Me.lblLogin.TabIndex = 758
        Me.lblLogin.Text = "Login"
        '
        'btn_0_login
        '
        Me.btn_0_login.BackColor = System.Drawing.Color.White
        Me.btn_0_login.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_0_login.FlatAppearance.BorderSize = 0
        Me.btn_0_login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
