<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Timer_Other
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._Load_Timers_HScroll_4 = New System.Windows.Forms.HScrollBar
        Me._Label20_17 = New System.Windows.Forms.Label
        Me._Load_Timers_4 = New System.Windows.Forms.Label
        Me._Label31_4 = New System.Windows.Forms.Label
        Me._Load_Timers_HScroll_5 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_6 = New System.Windows.Forms.HScrollBar
        Me._Label20_19 = New System.Windows.Forms.Label
        Me._Label20_18 = New System.Windows.Forms.Label
        Me._Load_Timers_5 = New System.Windows.Forms.Label
        Me._Load_Timers_6 = New System.Windows.Forms.Label
        Me._Label31_5 = New System.Windows.Forms.Label
        Me._Label31_6 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.HScrollBar3)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.HScrollBar2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_4)
        Me.Panel1.Controls.Add(Me._Label20_17)
        Me.Panel1.Controls.Add(Me._Load_Timers_4)
        Me.Panel1.Controls.Add(Me._Label31_4)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_5)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_6)
        Me.Panel1.Controls.Add(Me._Label20_19)
        Me.Panel1.Controls.Add(Me._Label20_18)
        Me.Panel1.Controls.Add(Me._Load_Timers_5)
        Me.Panel1.Controls.Add(Me._Load_Timers_6)
        Me.Panel1.Controls.Add(Me._Label31_5)
        Me.Panel1.Controls.Add(Me._Label31_6)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 227)
        Me.Panel1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(517, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 829
        Me.Label10.Text = "Max"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(209, 117)
        Me.HScrollBar3.Maximum = 10
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar3.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar3.TabIndex = 2
        Me.HScrollBar3.TabStop = True
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(3, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(125, 17)
        Me.Label7.TabIndex = 719
        Me.Label7.Text = "Over speed delay"
        '
        'Label8
        '
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(135, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 17)
        Me.Label8.TabIndex = 718
        Me.Label8.Text = "0s"
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(517, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 717
        Me.Label9.Text = "10s"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(209, 171)
        Me.HScrollBar2.Maximum = 5
        Me.HScrollBar2.Minimum = 2
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar2.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar2.TabIndex = 4
        Me.HScrollBar2.TabStop = True
        Me.HScrollBar2.Value = 2
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(3, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(125, 17)
        Me.Label4.TabIndex = 715
        Me.Label4.Text = "Out of sync delay"
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(135, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(75, 17)
        Me.Label5.TabIndex = 714
        Me.Label5.Text = "0.2s"
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(517, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 713
        Me.Label6.Text = "0.5s"
        '
        '_Load_Timers_HScroll_4
        '
        Me._Load_Timers_HScroll_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_4.LargeChange = 1
        Me._Load_Timers_HScroll_4.Location = New System.Drawing.Point(209, 144)
        Me._Load_Timers_HScroll_4.Maximum = 300
        Me._Load_Timers_HScroll_4.Name = "_Load_Timers_HScroll_4"
        Me._Load_Timers_HScroll_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_4.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_4.TabIndex = 3
        Me._Load_Timers_HScroll_4.TabStop = True
        '
        '_Label20_17
        '
        Me._Label20_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_17.Location = New System.Drawing.Point(3, 144)
        Me._Label20_17.Name = "_Label20_17"
        Me._Label20_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_17.Size = New System.Drawing.Size(125, 17)
        Me._Label20_17.TabIndex = 707
        Me._Label20_17.Text = "Gen. transient delay"
        '
        '_Load_Timers_4
        '
        Me._Load_Timers_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_4.Location = New System.Drawing.Point(135, 144)
        Me._Load_Timers_4.Name = "_Load_Timers_4"
        Me._Load_Timers_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_4.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_4.TabIndex = 706
        Me._Load_Timers_4.Text = "0s"
        '
        '_Label31_4
        '
        Me._Label31_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_4.ForeColor = System.Drawing.Color.Blue
        Me._Label31_4.Location = New System.Drawing.Point(517, 146)
        Me._Label31_4.Name = "_Label31_4"
        Me._Label31_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_4.Size = New System.Drawing.Size(45, 13)
        Me._Label31_4.TabIndex = 705
        Me._Label31_4.Text = "30.0s"
        '
        '_Load_Timers_HScroll_5
        '
        Me._Load_Timers_HScroll_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_5.LargeChange = 1
        Me._Load_Timers_HScroll_5.Location = New System.Drawing.Point(209, 37)
        Me._Load_Timers_HScroll_5.Maximum = 9999
        Me._Load_Timers_HScroll_5.Name = "_Load_Timers_HScroll_5"
        Me._Load_Timers_HScroll_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_5.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_5.TabIndex = 0
        Me._Load_Timers_HScroll_5.TabStop = True
        '
        '_Load_Timers_HScroll_6
        '
        Me._Load_Timers_HScroll_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_6.LargeChange = 1
        Me._Load_Timers_HScroll_6.Location = New System.Drawing.Point(209, 64)
        Me._Load_Timers_HScroll_6.Maximum = 9999
        Me._Load_Timers_HScroll_6.Name = "_Load_Timers_HScroll_6"
        Me._Load_Timers_HScroll_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_6.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_6.TabIndex = 1
        Me._Load_Timers_HScroll_6.TabStop = True
        '
        '_Label20_19
        '
        Me._Label20_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_19.Location = New System.Drawing.Point(3, 64)
        Me._Label20_19.Name = "_Label20_19"
        Me._Label20_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_19.Size = New System.Drawing.Size(125, 17)
        Me._Label20_19.TabIndex = 703
        Me._Label20_19.Text = "Batt high volts delay"
        '
        '_Label20_18
        '
        Me._Label20_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_18.Location = New System.Drawing.Point(3, 37)
        Me._Label20_18.Name = "_Label20_18"
        Me._Label20_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_18.Size = New System.Drawing.Size(125, 17)
        Me._Label20_18.TabIndex = 16
        Me._Label20_18.Text = "Batt low volts delay"
        '
        '_Load_Timers_5
        '
        Me._Load_Timers_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_5.Location = New System.Drawing.Point(135, 37)
        Me._Load_Timers_5.Name = "_Load_Timers_5"
        Me._Load_Timers_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_5.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_5.TabIndex = 701
        Me._Load_Timers_5.Text = "0s"
        '
        '_Load_Timers_6
        '
        Me._Load_Timers_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_6.Location = New System.Drawing.Point(135, 64)
        Me._Load_Timers_6.Name = "_Load_Timers_6"
        Me._Load_Timers_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_6.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_6.TabIndex = 700
        Me._Load_Timers_6.Text = "0s"
        '
        '_Label31_5
        '
        Me._Label31_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_5.ForeColor = System.Drawing.Color.Blue
        Me._Label31_5.Location = New System.Drawing.Point(517, 37)
        Me._Label31_5.Name = "_Label31_5"
        Me._Label31_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_5.Size = New System.Drawing.Size(45, 13)
        Me._Label31_5.TabIndex = 699
        Me._Label31_5.Text = "9999s"
        '
        '_Label31_6
        '
        Me._Label31_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_6.ForeColor = System.Drawing.Color.Blue
        Me._Label31_6.Location = New System.Drawing.Point(517, 66)
        Me._Label31_6.Name = "_Label31_6"
        Me._Label31_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_6.Size = New System.Drawing.Size(45, 13)
        Me._Label31_6.TabIndex = 698
        Me._Label31_6.Text = "9999s"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.HScrollBar1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(0, 85)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 32)
        Me.Panel2.TabIndex = 5
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(203, 5)
        Me.HScrollBar1.Maximum = 9999
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar1.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar1.TabIndex = 0
        Me.HScrollBar1.TabStop = True
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(129, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 710
        Me.Label2.Text = "0s"
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(502, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 709
        Me.Label3.Text = "16m39.9s"
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(125, 17)
        Me.Label1.TabIndex = 711
        Me.Label1.Text = "Parallel run time"
        '
        'Frm_Timer_Other
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 255)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Timer_Other"
        Me.Text = "Frm_Timer_Other"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Load_Timers_HScroll_5 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_6 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label20_19 As System.Windows.Forms.Label
    Public WithEvents _Label20_18 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_5 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_6 As System.Windows.Forms.Label
    Public WithEvents _Label31_5 As System.Windows.Forms.Label
    Public WithEvents _Label31_6 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_HScroll_4 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label20_17 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_4 As System.Windows.Forms.Label
    Public WithEvents _Label31_4 As System.Windows.Forms.Label
    Public WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
