Imports AxCSDEFTLib
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pcEftpos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pcEftpos))
        Me.AxCsdEft1 = New AxCSDEFTLib.AxCsdEft
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl2 = New System.Windows.Forms.Label
        CType(Me.AxCsdEft1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxCsdEft1
        '
        Me.AxCsdEft1.Enabled = True
        Me.AxCsdEft1.Location = New System.Drawing.Point(12, 12)
        Me.AxCsdEft1.Name = "AxCsdEft1"
        Me.AxCsdEft1.OcxState = CType(resources.GetObject("AxCsdEft1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxCsdEft1.Size = New System.Drawing.Size(100, 50)
        Me.AxCsdEft1.TabIndex = 760
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lbl2)
        Me.Panel1.Location = New System.Drawing.Point(14, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(434, 149)
        Me.Panel1.TabIndex = 761
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Segoe UI", 29.75!)
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(86, 43)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(269, 54)
        Me.lbl2.TabIndex = 752
        Me.lbl2.Text = "PC - EFTPOS..."
        '
        'pcEftpos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(464, 178)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AxCsdEft1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eftpos_Split"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PC EFTPOS"
        CType(Me.AxCsdEft1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AxCsdEft1 As AxCSDEFTLib.AxCsdEft
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl2 As System.Windows.Forms.Label
End Class
