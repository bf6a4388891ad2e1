<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input_Analogue_FuelLevel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Input_Analogue_FuelLevel))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Frame2_13 = New System.Windows.Forms.GroupBox
        Me.FuelCurve_Command = New System.Windows.Forms.Button
        Me._Edit_FuelIn_Combo = New System.Windows.Forms.ComboBox
        Me._Frame2_15 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me._FuelInSet_Alarm = New System.Windows.Forms.HScrollBar
        Me._Label2_131 = New System.Windows.Forms.Label
        Me.FuelInSet_Alarm_label = New System.Windows.Forms.Label
        Me._hide_Check_9 = New System.Windows.Forms.CheckBox
        Me._Frame2_14 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._FuelInSet_Control_0 = New System.Windows.Forms.HScrollBar
        Me._FuelInSet_Control_1 = New System.Windows.Forms.HScrollBar
        Me._Label2_129 = New System.Windows.Forms.Label
        Me._Label2_130 = New System.Windows.Forms.Label
        Me._FuelInSet_Control_label_0 = New System.Windows.Forms.Label
        Me._FuelInSet_Control_label_1 = New System.Windows.Forms.Label
        Me._hide_Check_8 = New System.Windows.Forms.CheckBox
        Me._Label2_13 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me._Frame2_13.SuspendLayout()
        Me._Frame2_15.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me._Frame2_14.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_13)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 285)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_13
        '
        Me._Frame2_13.Controls.Add(Me.FuelCurve_Command)
        Me._Frame2_13.Controls.Add(Me._Edit_FuelIn_Combo)
        Me._Frame2_13.Controls.Add(Me._Frame2_15)
        Me._Frame2_13.Controls.Add(Me._Frame2_14)
        Me._Frame2_13.Controls.Add(Me._Label2_13)
        Me._Frame2_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_13.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_13.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_13.Name = "_Frame2_13"
        Me._Frame2_13.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_13.Size = New System.Drawing.Size(497, 279)
        Me._Frame2_13.TabIndex = 515
        Me._Frame2_13.TabStop = False
        Me._Frame2_13.Text = "Fuel level settings"
        '
        'FuelCurve_Command
        '
        Me.FuelCurve_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.FuelCurve_Command.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FuelCurve_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FuelCurve_Command.Image = CType(resources.GetObject("FuelCurve_Command.Image"), System.Drawing.Image)
        Me.FuelCurve_Command.Location = New System.Drawing.Point(352, 20)
        Me.FuelCurve_Command.Name = "FuelCurve_Command"
        Me.FuelCurve_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FuelCurve_Command.Size = New System.Drawing.Size(33, 27)
        Me.FuelCurve_Command.TabIndex = 34
        Me.FuelCurve_Command.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.FuelCurve_Command.UseVisualStyleBackColor = False
        '
        '_Edit_FuelIn_Combo
        '
        Me._Edit_FuelIn_Combo.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_FuelIn_Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_FuelIn_Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_FuelIn_Combo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_FuelIn_Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_FuelIn_Combo.Location = New System.Drawing.Point(128, 24)
        Me._Edit_FuelIn_Combo.Name = "_Edit_FuelIn_Combo"
        Me._Edit_FuelIn_Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_FuelIn_Combo.Size = New System.Drawing.Size(201, 22)
        Me._Edit_FuelIn_Combo.TabIndex = 33
        '
        '_Frame2_15
        '
        Me._Frame2_15.Controls.Add(Me.Panel3)
        Me._Frame2_15.Controls.Add(Me._hide_Check_9)
        Me._Frame2_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_15.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_15.Location = New System.Drawing.Point(8, 173)
        Me._Frame2_15.Name = "_Frame2_15"
        Me._Frame2_15.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_15.Size = New System.Drawing.Size(478, 97)
        Me._Frame2_15.TabIndex = 520
        Me._Frame2_15.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me._FuelInSet_Alarm)
        Me.Panel3.Controls.Add(Me._Label2_131)
        Me.Panel3.Controls.Add(Me.FuelInSet_Alarm_label)
        Me.Panel3.Location = New System.Drawing.Point(4, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(465, 74)
        Me.Panel3.TabIndex = 523
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(260, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 21)
        Me.Label1.TabIndex = 525
        Me.Label1.Text = "Action"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(321, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 23)
        Me.ComboBox1.TabIndex = 524
        '
        '_FuelInSet_Alarm
        '
        Me._FuelInSet_Alarm.Cursor = System.Windows.Forms.Cursors.Default
        Me._FuelInSet_Alarm.LargeChange = 1
        Me._FuelInSet_Alarm.Location = New System.Drawing.Point(4, 22)
        Me._FuelInSet_Alarm.Name = "_FuelInSet_Alarm"
        Me._FuelInSet_Alarm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FuelInSet_Alarm.Size = New System.Drawing.Size(225, 21)
        Me._FuelInSet_Alarm.TabIndex = 39
        Me._FuelInSet_Alarm.TabStop = True
        Me._FuelInSet_Alarm.Value = 10
        '
        '_Label2_131
        '
        Me._Label2_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_131.Location = New System.Drawing.Point(58, 50)
        Me._Label2_131.Name = "_Label2_131"
        Me._Label2_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_131.Size = New System.Drawing.Size(109, 17)
        Me._Label2_131.TabIndex = 522
        Me._Label2_131.Text = "Low level"
        Me._Label2_131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FuelInSet_Alarm_label
        '
        Me.FuelInSet_Alarm_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.FuelInSet_Alarm_label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuelInSet_Alarm_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FuelInSet_Alarm_label.Location = New System.Drawing.Point(88, 3)
        Me.FuelInSet_Alarm_label.Name = "FuelInSet_Alarm_label"
        Me.FuelInSet_Alarm_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FuelInSet_Alarm_label.Size = New System.Drawing.Size(61, 19)
        Me.FuelInSet_Alarm_label.TabIndex = 521
        Me.FuelInSet_Alarm_label.Text = "10%"
        Me.FuelInSet_Alarm_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_hide_Check_9
        '
        Me._hide_Check_9.AutoSize = True
        Me._hide_Check_9.Checked = True
        Me._hide_Check_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me._hide_Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hide_Check_9.ForeColor = System.Drawing.Color.Blue
        Me._hide_Check_9.Location = New System.Drawing.Point(8, 0)
        Me._hide_Check_9.Name = "_hide_Check_9"
        Me._hide_Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_9.Size = New System.Drawing.Size(113, 19)
        Me._hide_Check_9.TabIndex = 38
        Me._hide_Check_9.Text = "Fuel level alarm"
        Me._hide_Check_9.UseVisualStyleBackColor = False
        '
        '_Frame2_14
        '
        Me._Frame2_14.Controls.Add(Me.Panel2)
        Me._Frame2_14.Controls.Add(Me._hide_Check_8)
        Me._Frame2_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_14.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_14.Location = New System.Drawing.Point(8, 68)
        Me._Frame2_14.Name = "_Frame2_14"
        Me._Frame2_14.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_14.Size = New System.Drawing.Size(481, 99)
        Me._Frame2_14.TabIndex = 515
        Me._Frame2_14.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me._FuelInSet_Control_0)
        Me.Panel2.Controls.Add(Me._FuelInSet_Control_1)
        Me.Panel2.Controls.Add(Me._Label2_129)
        Me.Panel2.Controls.Add(Me._Label2_130)
        Me.Panel2.Controls.Add(Me._FuelInSet_Control_label_0)
        Me.Panel2.Controls.Add(Me._FuelInSet_Control_label_1)
        Me.Panel2.Location = New System.Drawing.Point(4, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(474, 78)
        Me.Panel2.TabIndex = 520
        '
        '_FuelInSet_Control_0
        '
        Me._FuelInSet_Control_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FuelInSet_Control_0.LargeChange = 1
        Me._FuelInSet_Control_0.Location = New System.Drawing.Point(4, 26)
        Me._FuelInSet_Control_0.Name = "_FuelInSet_Control_0"
        Me._FuelInSet_Control_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FuelInSet_Control_0.Size = New System.Drawing.Size(225, 21)
        Me._FuelInSet_Control_0.TabIndex = 36
        Me._FuelInSet_Control_0.TabStop = True
        '
        '_FuelInSet_Control_1
        '
        Me._FuelInSet_Control_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._FuelInSet_Control_1.LargeChange = 1
        Me._FuelInSet_Control_1.Location = New System.Drawing.Point(242, 26)
        Me._FuelInSet_Control_1.Name = "_FuelInSet_Control_1"
        Me._FuelInSet_Control_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FuelInSet_Control_1.Size = New System.Drawing.Size(223, 21)
        Me._FuelInSet_Control_1.TabIndex = 37
        Me._FuelInSet_Control_1.TabStop = True
        Me._FuelInSet_Control_1.Value = 1
        '
        '_Label2_129
        '
        Me._Label2_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_129.Location = New System.Drawing.Point(74, 52)
        Me._Label2_129.Name = "_Label2_129"
        Me._Label2_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_129.Size = New System.Drawing.Size(83, 17)
        Me._Label2_129.TabIndex = 519
        Me._Label2_129.Text = "Fuel pump on"
        Me._Label2_129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_130
        '
        Me._Label2_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_130.Location = New System.Drawing.Point(308, 52)
        Me._Label2_130.Name = "_Label2_130"
        Me._Label2_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_130.Size = New System.Drawing.Size(89, 19)
        Me._Label2_130.TabIndex = 518
        Me._Label2_130.Text = "Fuel pump off"
        Me._Label2_130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_FuelInSet_Control_label_0
        '
        Me._FuelInSet_Control_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FuelInSet_Control_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FuelInSet_Control_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._FuelInSet_Control_label_0.Location = New System.Drawing.Point(86, 6)
        Me._FuelInSet_Control_label_0.Name = "_FuelInSet_Control_label_0"
        Me._FuelInSet_Control_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FuelInSet_Control_label_0.Size = New System.Drawing.Size(63, 19)
        Me._FuelInSet_Control_label_0.TabIndex = 517
        Me._FuelInSet_Control_label_0.Text = "25%"
        Me._FuelInSet_Control_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_FuelInSet_Control_label_1
        '
        Me._FuelInSet_Control_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._FuelInSet_Control_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FuelInSet_Control_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._FuelInSet_Control_label_1.Location = New System.Drawing.Point(318, 6)
        Me._FuelInSet_Control_label_1.Name = "_FuelInSet_Control_label_1"
        Me._FuelInSet_Control_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FuelInSet_Control_label_1.Size = New System.Drawing.Size(63, 15)
        Me._FuelInSet_Control_label_1.TabIndex = 516
        Me._FuelInSet_Control_label_1.Text = "75%"
        Me._FuelInSet_Control_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_hide_Check_8
        '
        Me._hide_Check_8.AutoSize = True
        Me._hide_Check_8.Checked = True
        Me._hide_Check_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me._hide_Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hide_Check_8.ForeColor = System.Drawing.Color.Blue
        Me._hide_Check_8.Location = New System.Drawing.Point(8, -2)
        Me._hide_Check_8.Name = "_hide_Check_8"
        Me._hide_Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_8.Size = New System.Drawing.Size(125, 19)
        Me._hide_Check_8.TabIndex = 35
        Me._hide_Check_8.Text = "Fuel pump control"
        Me._hide_Check_8.UseVisualStyleBackColor = False
        '
        '_Label2_13
        '
        Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_13.Location = New System.Drawing.Point(36, 24)
        Me._Label2_13.Name = "_Label2_13"
        Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_13.Size = New System.Drawing.Size(70, 25)
        Me._Label2_13.TabIndex = 523
        Me._Label2_13.Text = "Input type"
        '
        'Frm_Input_Analogue_FuelLevel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 306)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input_Analogue_FuelLevel"
        Me.Text = "Frm_Input_Analogue_FuelLevel"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_13.ResumeLayout(False)
        Me._Frame2_15.ResumeLayout(False)
        Me._Frame2_15.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me._Frame2_14.ResumeLayout(False)
        Me._Frame2_14.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_13 As System.Windows.Forms.GroupBox
    Public WithEvents FuelCurve_Command As System.Windows.Forms.Button
    Public WithEvents _Edit_FuelIn_Combo As System.Windows.Forms.ComboBox
    Public WithEvents _Frame2_15 As System.Windows.Forms.GroupBox
    Public WithEvents _hide_Check_9 As System.Windows.Forms.CheckBox
    Public WithEvents _FuelInSet_Alarm As System.Windows.Forms.HScrollBar
    Public WithEvents _Label2_131 As System.Windows.Forms.Label
    Public WithEvents FuelInSet_Alarm_label As System.Windows.Forms.Label
    Public WithEvents _Frame2_14 As System.Windows.Forms.GroupBox
    Public WithEvents _hide_Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _FuelInSet_Control_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _FuelInSet_Control_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label2_129 As System.Windows.Forms.Label
    Public WithEvents _Label2_130 As System.Windows.Forms.Label
    Public WithEvents _FuelInSet_Control_label_0 As System.Windows.Forms.Label
    Public WithEvents _FuelInSet_Control_label_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_13 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
