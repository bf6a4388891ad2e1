<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input_Analogue_Oil1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Input_Analogue_Oil1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Frame2_7 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me._Frame2_8 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._OPInSet_Alarm_1 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_2 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_label_1 = New System.Windows.Forms.Label
        Me._OPInSet_Alarm_label_2 = New System.Windows.Forms.Label
        Me._Label2_125 = New System.Windows.Forms.Label
        Me._Label2_124 = New System.Windows.Forms.Label
        Me._hide_Check_6 = New System.Windows.Forms.CheckBox
        Me._Frame2_9 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me._OPInSet_Alarm_0 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_label_0 = New System.Windows.Forms.Label
        Me._Label2_123 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me._Edit_OilIn_Combo_0 = New System.Windows.Forms.ComboBox
        Me._OPCurve_Command_0 = New System.Windows.Forms.Button
        Me._Label2_11 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me._Frame2_7.SuspendLayout()
        Me._Frame2_8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me._Frame2_9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_7)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 299)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_7
        '
        Me._Frame2_7.Controls.Add(Me.Label1)
        Me._Frame2_7.Controls.Add(Me.ComboBox1)
        Me._Frame2_7.Controls.Add(Me._Frame2_8)
        Me._Frame2_7.Controls.Add(Me._Frame2_9)
        Me._Frame2_7.Controls.Add(Me._Edit_OilIn_Combo_0)
        Me._Frame2_7.Controls.Add(Me._OPCurve_Command_0)
        Me._Frame2_7.Controls.Add(Me._Label2_11)
        Me._Frame2_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_7.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_7.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_7.Name = "_Frame2_7"
        Me._Frame2_7.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_7.Size = New System.Drawing.Size(497, 293)
        Me._Frame2_7.TabIndex = 505
        Me._Frame2_7.TabStop = False
        Me._Frame2_7.Text = "Oil Pressure"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(285, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 15)
        Me.Label1.TabIndex = 515
        Me.Label1.Text = "Oil press sensor open circuit action"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(307, 237)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(131, 23)
        Me.ComboBox1.TabIndex = 514
        '
        '_Frame2_8
        '
        Me._Frame2_8.Controls.Add(Me.Panel2)
        Me._Frame2_8.Controls.Add(Me._hide_Check_6)
        Me._Frame2_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_8.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_8.Location = New System.Drawing.Point(8, 68)
        Me._Frame2_8.Name = "_Frame2_8"
        Me._Frame2_8.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_8.Size = New System.Drawing.Size(481, 97)
        Me._Frame2_8.TabIndex = 508
        Me._Frame2_8.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me._OPInSet_Alarm_1)
        Me.Panel2.Controls.Add(Me._OPInSet_Alarm_2)
        Me.Panel2.Controls.Add(Me._OPInSet_Alarm_label_1)
        Me.Panel2.Controls.Add(Me._OPInSet_Alarm_label_2)
        Me.Panel2.Controls.Add(Me._Label2_125)
        Me.Panel2.Controls.Add(Me._Label2_124)
        Me.Panel2.Location = New System.Drawing.Point(5, 17)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(473, 77)
        Me.Panel2.TabIndex = 513
        '
        '_OPInSet_Alarm_1
        '
        Me._OPInSet_Alarm_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_1.LargeChange = 1
        Me._OPInSet_Alarm_1.Location = New System.Drawing.Point(1, 27)
        Me._OPInSet_Alarm_1.Maximum = 998
        Me._OPInSet_Alarm_1.Minimum = 1
        Me._OPInSet_Alarm_1.Name = "_OPInSet_Alarm_1"
        Me._OPInSet_Alarm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_1.Size = New System.Drawing.Size(225, 21)
        Me._OPInSet_Alarm_1.TabIndex = 24
        Me._OPInSet_Alarm_1.TabStop = True
        Me._OPInSet_Alarm_1.Value = 1
        '
        '_OPInSet_Alarm_2
        '
        Me._OPInSet_Alarm_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_2.LargeChange = 1
        Me._OPInSet_Alarm_2.Location = New System.Drawing.Point(241, 27)
        Me._OPInSet_Alarm_2.Maximum = 999
        Me._OPInSet_Alarm_2.Minimum = 2
        Me._OPInSet_Alarm_2.Name = "_OPInSet_Alarm_2"
        Me._OPInSet_Alarm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_2.Size = New System.Drawing.Size(221, 21)
        Me._OPInSet_Alarm_2.TabIndex = 25
        Me._OPInSet_Alarm_2.TabStop = True
        Me._OPInSet_Alarm_2.Value = 2
        '
        '_OPInSet_Alarm_label_1
        '
        Me._OPInSet_Alarm_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_1.Location = New System.Drawing.Point(3, 7)
        Me._OPInSet_Alarm_label_1.Name = "_OPInSet_Alarm_label_1"
        Me._OPInSet_Alarm_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_1.Size = New System.Drawing.Size(223, 17)
        Me._OPInSet_Alarm_label_1.TabIndex = 512
        Me._OPInSet_Alarm_label_1.Text = "1.24 Bar     18.0 PSI     124 KPa"
        Me._OPInSet_Alarm_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_OPInSet_Alarm_label_2
        '
        Me._OPInSet_Alarm_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_2.Location = New System.Drawing.Point(243, 7)
        Me._OPInSet_Alarm_label_2.Name = "_OPInSet_Alarm_label_2"
        Me._OPInSet_Alarm_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_2.Size = New System.Drawing.Size(217, 17)
        Me._OPInSet_Alarm_label_2.TabIndex = 511
        Me._OPInSet_Alarm_label_2.Text = "1.38 Bar     20.0 PSI     138 KPa"
        Me._OPInSet_Alarm_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_125
        '
        Me._Label2_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_125.Location = New System.Drawing.Point(49, 53)
        Me._Label2_125.Name = "_Label2_125"
        Me._Label2_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_125.Size = New System.Drawing.Size(129, 17)
        Me._Label2_125.TabIndex = 510
        Me._Label2_125.Text = "Pre-alarm trip"
        Me._Label2_125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_124
        '
        Me._Label2_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_124.Location = New System.Drawing.Point(291, 55)
        Me._Label2_124.Name = "_Label2_124"
        Me._Label2_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_124.Size = New System.Drawing.Size(125, 17)
        Me._Label2_124.TabIndex = 509
        Me._Label2_124.Text = "Pre alarm return"
        Me._Label2_124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_hide_Check_6
        '
        Me._hide_Check_6.AutoSize = True
        Me._hide_Check_6.Checked = True
        Me._hide_Check_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me._hide_Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hide_Check_6.ForeColor = System.Drawing.Color.Blue
        Me._hide_Check_6.Location = New System.Drawing.Point(8, 0)
        Me._hide_Check_6.Name = "_hide_Check_6"
        Me._hide_Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_6.Size = New System.Drawing.Size(84, 19)
        Me._hide_Check_6.TabIndex = 23
        Me._hide_Check_6.Text = " Pre-alarm"
        Me._hide_Check_6.UseVisualStyleBackColor = False
        '
        '_Frame2_9
        '
        Me._Frame2_9.Controls.Add(Me.Panel3)
        Me._Frame2_9.Controls.Add(Me.CheckBox1)
        Me._Frame2_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_9.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_9.Location = New System.Drawing.Point(8, 184)
        Me._Frame2_9.Name = "_Frame2_9"
        Me._Frame2_9.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_9.Size = New System.Drawing.Size(241, 97)
        Me._Frame2_9.TabIndex = 505
        Me._Frame2_9.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me._OPInSet_Alarm_0)
        Me.Panel3.Controls.Add(Me._OPInSet_Alarm_label_0)
        Me.Panel3.Controls.Add(Me._Label2_123)
        Me.Panel3.Location = New System.Drawing.Point(5, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 73)
        Me.Panel3.TabIndex = 509
        '
        '_OPInSet_Alarm_0
        '
        Me._OPInSet_Alarm_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_0.LargeChange = 1
        Me._OPInSet_Alarm_0.Location = New System.Drawing.Point(3, 24)
        Me._OPInSet_Alarm_0.Maximum = 997
        Me._OPInSet_Alarm_0.Name = "_OPInSet_Alarm_0"
        Me._OPInSet_Alarm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_0.Size = New System.Drawing.Size(225, 21)
        Me._OPInSet_Alarm_0.TabIndex = 26
        Me._OPInSet_Alarm_0.TabStop = True
        '
        '_OPInSet_Alarm_label_0
        '
        Me._OPInSet_Alarm_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_0.Location = New System.Drawing.Point(3, 4)
        Me._OPInSet_Alarm_label_0.Name = "_OPInSet_Alarm_label_0"
        Me._OPInSet_Alarm_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_0.Size = New System.Drawing.Size(225, 17)
        Me._OPInSet_Alarm_label_0.TabIndex = 507
        Me._OPInSet_Alarm_label_0.Text = "1.03 Bar     14.9 PSI     103 KPa"
        Me._OPInSet_Alarm_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_123
        '
        Me._Label2_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_123.Location = New System.Drawing.Point(47, 52)
        Me._Label2_123.Name = "_Label2_123"
        Me._Label2_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_123.Size = New System.Drawing.Size(137, 13)
        Me._Label2_123.TabIndex = 506
        Me._Label2_123.Text = "Shutdown level"
        Me._Label2_123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(8, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(81, 19)
        Me.CheckBox1.TabIndex = 508
        Me.CheckBox1.Text = "Shutdown"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        '_Edit_OilIn_Combo_0
        '
        Me._Edit_OilIn_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_OilIn_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_OilIn_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_OilIn_Combo_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_OilIn_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_OilIn_Combo_0.Location = New System.Drawing.Point(128, 24)
        Me._Edit_OilIn_Combo_0.Name = "_Edit_OilIn_Combo_0"
        Me._Edit_OilIn_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_OilIn_Combo_0.Size = New System.Drawing.Size(201, 22)
        Me._Edit_OilIn_Combo_0.TabIndex = 21
        '
        '_OPCurve_Command_0
        '
        Me._OPCurve_Command_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPCurve_Command_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPCurve_Command_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._OPCurve_Command_0.Image = CType(resources.GetObject("_OPCurve_Command_0.Image"), System.Drawing.Image)
        Me._OPCurve_Command_0.Location = New System.Drawing.Point(352, 20)
        Me._OPCurve_Command_0.Name = "_OPCurve_Command_0"
        Me._OPCurve_Command_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPCurve_Command_0.Size = New System.Drawing.Size(33, 27)
        Me._OPCurve_Command_0.TabIndex = 22
        Me._OPCurve_Command_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._OPCurve_Command_0.UseVisualStyleBackColor = False
        '
        '_Label2_11
        '
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_11.Location = New System.Drawing.Point(36, 24)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(77, 25)
        Me._Label2_11.TabIndex = 513
        Me._Label2_11.Text = "Input type"
        '
        'Frm_Input_Analogue_Oil1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 327)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input_Analogue_Oil1"
        Me.Text = "Frm_Input_Analogue"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_7.ResumeLayout(False)
        Me._Frame2_7.PerformLayout()
        Me._Frame2_8.ResumeLayout(False)
        Me._Frame2_8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me._Frame2_9.ResumeLayout(False)
        Me._Frame2_9.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_7 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_8 As System.Windows.Forms.GroupBox
    Public WithEvents _hide_Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _OPInSet_Alarm_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_label_1 As System.Windows.Forms.Label
    Public WithEvents _OPInSet_Alarm_label_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_125 As System.Windows.Forms.Label
    Public WithEvents _Label2_124 As System.Windows.Forms.Label
    Public WithEvents _Frame2_9 As System.Windows.Forms.GroupBox
    Public WithEvents _OPInSet_Alarm_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_label_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_123 As System.Windows.Forms.Label
    Public WithEvents _Edit_OilIn_Combo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _OPCurve_Command_0 As System.Windows.Forms.Button
    Public WithEvents _Label2_11 As System.Windows.Forms.Label
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
