<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecallTA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecallTA))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnRecallMore = New System.Windows.Forms.Button()
        Me.lblStatic_Recall = New System.Windows.Forms.Label()
        Me.btn_recall_pro_31 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_30 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_29 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_28 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_27 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_26 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_25 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_24 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_23 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_22 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_21 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_20 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_19 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_18 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_17 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_16 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_15 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_14 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_13 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_12 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_11 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_10 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_9 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_8 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_7 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_6 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_5 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_4 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_3 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_2 = New System.Windows.Forms.Button()
        Me.btn_recall_pro_1 = New System.Windows.Forms.Button()
        Me.lblSelect_Recall = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Controls.Add(Me.btnRecallMore)
        Me.Panel2.Controls.Add(Me.lblStatic_Recall)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_31)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_30)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_29)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_28)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_27)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_26)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_25)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_24)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_23)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_22)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_21)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_20)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_19)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_18)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_17)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_16)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_15)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_14)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_13)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_12)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_11)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_10)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_9)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_8)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_7)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_6)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_5)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_4)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_3)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_2)
        Me.Panel2.Controls.Add(Me.btn_recall_pro_1)
        Me.Panel2.Controls.Add(Me.lblSelect_Recall)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Location = New System.Drawing.Point(14, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(844, 630)
        Me.Panel2.TabIndex = 751
        '
        'btnRecallMore
        '
        Me.btnRecallMore.BackColor = System.Drawing.Color.Transparent
        Me.btnRecallMore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecallMore.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecallMore.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecallMore.ForeColor = System.Drawing.Color.Transparent
        Me.btnRecallMore.Location = New System.Drawing.Point(692, 541)
        Me.btnRecallMore.Name = "btnRecallMore"
        Me.btnRecallMore.Size = New System.Drawing.Size(122, 70)
        Me.btnRecallMore.TabIndex = 927
        Me.btnRecallMore.Text = "More >>"
        Me.btnRecallMore.UseVisualStyleBackColor = False
        '
        'lblStatic_Recall
        '
        Me.lblStatic_Recall.AutoSize = True
        Me.lblStatic_Recall.BackColor = System.Drawing.Color.Transparent
        Me.lblStatic_Recall.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblStatic_Recall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatic_Recall.Location = New System.Drawing.Point(31, 8)
        Me.lblStatic_Recall.Name = "lblStatic_Recall"
        Me.lblStatic_Recall.Size = New System.Drawing.Size(109, 20)
        Me.lblStatic_Recall.TabIndex = 926
        Me.lblStatic_Recall.Text = "Last Closed TA:"
        '
        'btn_recall_pro_31
        '
        Me.btn_recall_pro_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_31.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_31.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_31.Location = New System.Drawing.Point(692, 458)
        Me.btn_recall_pro_31.Name = "btn_recall_pro_31"
        Me.btn_recall_pro_31.Size = New System.Drawing.Size(122, 70)
        Me.btn_recall_pro_31.TabIndex = 925
        Me.btn_recall_pro_31.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_31.UseVisualStyleBackColor = False
        Me.btn_recall_pro_31.Visible = False
        '
        'btn_recall_pro_30
        '
        Me.btn_recall_pro_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_30.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_30.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_30.Location = New System.Drawing.Point(692, 375)
        Me.btn_recall_pro_30.Name = "btn_recall_pro_30"
        Me.btn_recall_pro_30.Size = New System.Drawing.Size(122, 70)
        Me.btn_recall_pro_30.TabIndex = 924
        Me.btn_recall_pro_30.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_30.UseVisualStyleBackColor = False
        Me.btn_recall_pro_30.Visible = False
        '
        'btn_recall_pro_29
        '
        Me.btn_recall_pro_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_29.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_29.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_29.Location = New System.Drawing.Point(692, 290)
        Me.btn_recall_pro_29.Name = "btn_recall_pro_29"
        Me.btn_recall_pro_29.Size = New System.Drawing.Size(122, 70)
        Me.btn_recall_pro_29.TabIndex = 923
        Me.btn_recall_pro_29.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_29.UseVisualStyleBackColor = False
        Me.btn_recall_pro_29.Visible = False
        '
        'btn_recall_pro_28
        '
        Me.btn_recall_pro_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_28.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_28.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_28.Location = New System.Drawing.Point(527, 541)
        Me.btn_recall_pro_28.Name = "btn_recall_pro_28"
        Me.btn_recall_pro_28.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_28.TabIndex = 922
        Me.btn_recall_pro_28.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_28.UseVisualStyleBackColor = False
        Me.btn_recall_pro_28.Visible = False
        '
        'btn_recall_pro_27
        '
        Me.btn_recall_pro_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_27.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_27.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_27.Location = New System.Drawing.Point(359, 541)
        Me.btn_recall_pro_27.Name = "btn_recall_pro_27"
        Me.btn_recall_pro_27.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_27.TabIndex = 921
        Me.btn_recall_pro_27.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_27.UseVisualStyleBackColor = False
        Me.btn_recall_pro_27.Visible = False
        '
        'btn_recall_pro_26
        '
        Me.btn_recall_pro_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_26.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_26.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_26.Location = New System.Drawing.Point(196, 541)
        Me.btn_recall_pro_26.Name = "btn_recall_pro_26"
        Me.btn_recall_pro_26.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_26.TabIndex = 920
        Me.btn_recall_pro_26.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_26.UseVisualStyleBackColor = False
        Me.btn_recall_pro_26.Visible = False
        '
        'btn_recall_pro_25
        '
        Me.btn_recall_pro_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_25.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_25.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_25.Location = New System.Drawing.Point(30, 541)
        Me.btn_recall_pro_25.Name = "btn_recall_pro_25"
        Me.btn_recall_pro_25.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_25.TabIndex = 919
        Me.btn_recall_pro_25.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_25.UseVisualStyleBackColor = False
        Me.btn_recall_pro_25.Visible = False
        '
        'btn_recall_pro_24
        '
        Me.btn_recall_pro_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_24.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_24.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_24.Location = New System.Drawing.Point(527, 458)
        Me.btn_recall_pro_24.Name = "btn_recall_pro_24"
        Me.btn_recall_pro_24.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_24.TabIndex = 918
        Me.btn_recall_pro_24.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_24.UseVisualStyleBackColor = False
        Me.btn_recall_pro_24.Visible = False
        '
        'btn_recall_pro_23
        '
        Me.btn_recall_pro_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_23.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_23.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_23.Location = New System.Drawing.Point(359, 458)
        Me.btn_recall_pro_23.Name = "btn_recall_pro_23"
        Me.btn_recall_pro_23.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_23.TabIndex = 917
        Me.btn_recall_pro_23.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_23.UseVisualStyleBackColor = False
        Me.btn_recall_pro_23.Visible = False
        '
        'btn_recall_pro_22
        '
        Me.btn_recall_pro_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_22.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_22.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_22.Location = New System.Drawing.Point(196, 458)
        Me.btn_recall_pro_22.Name = "btn_recall_pro_22"
        Me.btn_recall_pro_22.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_22.TabIndex = 916
        Me.btn_recall_pro_22.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_22.UseVisualStyleBackColor = False
        Me.btn_recall_pro_22.Visible = False
        '
        'btn_recall_pro_21
        '
        Me.btn_recall_pro_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_21.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_21.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_21.Location = New System.Drawing.Point(30, 458)
        Me.btn_recall_pro_21.Name = "btn_recall_pro_21"
        Me.btn_recall_pro_21.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_21.TabIndex = 915
        Me.btn_recall_pro_21.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_21.UseVisualStyleBackColor = False
        Me.btn_recall_pro_21.Visible = False
        '
        'btn_recall_pro_20
        '
        Me.btn_recall_pro_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_20.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_20.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_20.Location = New System.Drawing.Point(527, 375)
        Me.btn_recall_pro_20.Name = "btn_recall_pro_20"
        Me.btn_recall_pro_20.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_20.TabIndex = 914
        Me.btn_recall_pro_20.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_20.UseVisualStyleBackColor = False
        Me.btn_recall_pro_20.Visible = False
        '
        'btn_recall_pro_19
        '
        Me.btn_recall_pro_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_19.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_19.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_19.Location = New System.Drawing.Point(359, 374)
        Me.btn_recall_pro_19.Name = "btn_recall_pro_19"
        Me.btn_recall_pro_19.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_19.TabIndex = 913
        Me.btn_recall_pro_19.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_19.UseVisualStyleBackColor = False
        Me.btn_recall_pro_19.Visible = False
        '
        'btn_recall_pro_18
        '
        Me.btn_recall_pro_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_18.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_18.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_18.Location = New System.Drawing.Point(196, 374)
        Me.btn_recall_pro_18.Name = "btn_recall_pro_18"
        Me.btn_recall_pro_18.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_18.TabIndex = 912
        Me.btn_recall_pro_18.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_18.UseVisualStyleBackColor = False
        Me.btn_recall_pro_18.Visible = False
        '
        'btn_recall_pro_17
        '
        Me.btn_recall_pro_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_17.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_17.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_17.Location = New System.Drawing.Point(30, 374)
        Me.btn_recall_pro_17.Name = "btn_recall_pro_17"
        Me.btn_recall_pro_17.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_17.TabIndex = 911
        Me.btn_recall_pro_17.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_17.UseVisualStyleBackColor = False
        Me.btn_recall_pro_17.Visible = False
        '
        'btn_recall_pro_16
        '
        Me.btn_recall_pro_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_16.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_16.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_16.Location = New System.Drawing.Point(527, 290)
        Me.btn_recall_pro_16.Name = "btn_recall_pro_16"
        Me.btn_recall_pro_16.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_16.TabIndex = 910
        Me.btn_recall_pro_16.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_16.UseVisualStyleBackColor = False
        Me.btn_recall_pro_16.Visible = False
        '
        'btn_recall_pro_15
        '
        Me.btn_recall_pro_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_15.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_15.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_15.Location = New System.Drawing.Point(359, 290)
        Me.btn_recall_pro_15.Name = "btn_recall_pro_15"
        Me.btn_recall_pro_15.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_15.TabIndex = 909
        Me.btn_recall_pro_15.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_15.UseVisualStyleBackColor = False
        Me.btn_recall_pro_15.Visible = False
        '
        'btn_recall_pro_14
        '
        Me.btn_recall_pro_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_14.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_14.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_14.Location = New System.Drawing.Point(196, 290)
        Me.btn_recall_pro_14.Name = "btn_recall_pro_14"
        Me.btn_recall_pro_14.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_14.TabIndex = 908
        Me.btn_recall_pro_14.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_14.UseVisualStyleBackColor = False
        Me.btn_recall_pro_14.Visible = False
        '
        'btn_recall_pro_13
        '
        Me.btn_recall_pro_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_13.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_13.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_13.Location = New System.Drawing.Point(30, 290)
        Me.btn_recall_pro_13.Name = "btn_recall_pro_13"
        Me.btn_recall_pro_13.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_13.TabIndex = 907
        Me.btn_recall_pro_13.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_13.UseVisualStyleBackColor = False
        Me.btn_recall_pro_13.Visible = False
        '
        'btn_recall_pro_12
        '
        Me.btn_recall_pro_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_12.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_12.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_12.Location = New System.Drawing.Point(527, 205)
        Me.btn_recall_pro_12.Name = "btn_recall_pro_12"
        Me.btn_recall_pro_12.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_12.TabIndex = 906
        Me.btn_recall_pro_12.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_12.UseVisualStyleBackColor = False
        Me.btn_recall_pro_12.Visible = False
        '
        'btn_recall_pro_11
        '
        Me.btn_recall_pro_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_11.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_11.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_11.Location = New System.Drawing.Point(359, 205)
        Me.btn_recall_pro_11.Name = "btn_recall_pro_11"
        Me.btn_recall_pro_11.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_11.TabIndex = 905
        Me.btn_recall_pro_11.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_11.UseVisualStyleBackColor = False
        Me.btn_recall_pro_11.Visible = False
        '
        'btn_recall_pro_10
        '
        Me.btn_recall_pro_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_10.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_10.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_10.Location = New System.Drawing.Point(196, 205)
        Me.btn_recall_pro_10.Name = "btn_recall_pro_10"
        Me.btn_recall_pro_10.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_10.TabIndex = 904
        Me.btn_recall_pro_10.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_10.UseVisualStyleBackColor = False
        Me.btn_recall_pro_10.Visible = False
        '
        'btn_recall_pro_9
        '
        Me.btn_recall_pro_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_9.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_9.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_9.Location = New System.Drawing.Point(30, 205)
        Me.btn_recall_pro_9.Name = "btn_recall_pro_9"
        Me.btn_recall_pro_9.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_9.TabIndex = 903
        Me.btn_recall_pro_9.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_9.UseVisualStyleBackColor = False
        Me.btn_recall_pro_9.Visible = False
        '
        'btn_recall_pro_8
        '
        Me.btn_recall_pro_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_8.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_8.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_8.Location = New System.Drawing.Point(527, 122)
        Me.btn_recall_pro_8.Name = "btn_recall_pro_8"
        Me.btn_recall_pro_8.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_8.TabIndex = 902
        Me.btn_recall_pro_8.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_8.UseVisualStyleBackColor = False
        Me.btn_recall_pro_8.Visible = False
        '
        'btn_recall_pro_7
        '
        Me.btn_recall_pro_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_7.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_7.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_7.Location = New System.Drawing.Point(359, 122)
        Me.btn_recall_pro_7.Name = "btn_recall_pro_7"
        Me.btn_recall_pro_7.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_7.TabIndex = 901
        Me.btn_recall_pro_7.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_7.UseVisualStyleBackColor = False
        Me.btn_recall_pro_7.Visible = False
        '
        'btn_recall_pro_6
        '
        Me.btn_recall_pro_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_6.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_6.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_6.Location = New System.Drawing.Point(196, 122)
        Me.btn_recall_pro_6.Name = "btn_recall_pro_6"
        Me.btn_recall_pro_6.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_6.TabIndex = 900
        Me.btn_recall_pro_6.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_6.UseVisualStyleBackColor = False
        Me.btn_recall_pro_6.Visible = False
        '
        'btn_recall_pro_5
        '
        Me.btn_recall_pro_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_5.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_5.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_5.Location = New System.Drawing.Point(30, 122)
        Me.btn_recall_pro_5.Name = "btn_recall_pro_5"
        Me.btn_recall_pro_5.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_5.TabIndex = 899
        Me.btn_recall_pro_5.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_5.UseVisualStyleBackColor = False
        Me.btn_recall_pro_5.Visible = False
        '
        'btn_recall_pro_4
        '
        Me.btn_recall_pro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_4.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_4.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_4.Location = New System.Drawing.Point(527, 39)
        Me.btn_recall_pro_4.Name = "btn_recall_pro_4"
        Me.btn_recall_pro_4.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_4.TabIndex = 898
        Me.btn_recall_pro_4.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_4.UseVisualStyleBackColor = False
        Me.btn_recall_pro_4.Visible = False
        '
        'btn_recall_pro_3
        '
        Me.btn_recall_pro_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_3.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_3.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_3.Location = New System.Drawing.Point(359, 38)
        Me.btn_recall_pro_3.Name = "btn_recall_pro_3"
        Me.btn_recall_pro_3.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_3.TabIndex = 897
        Me.btn_recall_pro_3.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_3.UseVisualStyleBackColor = False
        Me.btn_recall_pro_3.Visible = False
        '
        'btn_recall_pro_2
        '
        Me.btn_recall_pro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_2.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_2.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_2.Location = New System.Drawing.Point(196, 38)
        Me.btn_recall_pro_2.Name = "btn_recall_pro_2"
        Me.btn_recall_pro_2.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_2.TabIndex = 896
        Me.btn_recall_pro_2.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_2.UseVisualStyleBackColor = False
        Me.btn_recall_pro_2.Visible = False
        '
        'btn_recall_pro_1
        '
        Me.btn_recall_pro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_1.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_1.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_1.Location = New System.Drawing.Point(30, 38)
        Me.btn_recall_pro_1.Name = "btn_recall_pro_1"
        Me.btn_recall_pro_1.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_1.TabIndex = 895
        Me.btn_recall_pro_1.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_1.UseVisualStyleBackColor = False
        Me.btn_recall_pro_1.Visible = False
        '
        'lblSelect_Recall
        '
        Me.lblSelect_Recall.AutoSize = True
        Me.lblSelect_Recall.BackColor = System.Drawing.Color.Transparent
        Me.lblSelect_Recall.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblSelect_Recall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblSelect_Recall.Location = New System.Drawing.Point(170, 8)
        Me.lblSelect_Recall.Name = "lblSelect_Recall"
        Me.lblSelect_Recall.Size = New System.Drawing.Size(0, 20)
        Me.lblSelect_Recall.TabIndex = 894
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(692, 39)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(122, 236)
        Me.btnClose.TabIndex = 754
        Me.btnClose.Text = "Close!"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmRecallTA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 630)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmRecallTA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Table - ELRODEX POS"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRecallMore As System.Windows.Forms.Button
    Friend WithEvents lblStatic_Recall As System.Windows.Forms.Label
    Friend WithEvents btn_recall_pro_31 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_30 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_29 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_28 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_27 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_26 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_25 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_24 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_23 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_22 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_21 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_20 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_19 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_18 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_17 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_16 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_15 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_14 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_13 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_12 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_11 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_10 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_9 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_8 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_7 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_6 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_5 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_4 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_3 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_2 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_1 As System.Windows.Forms.Button
    Friend WithEvents lblSelect_Recall As System.Windows.Forms.Label
End Class
