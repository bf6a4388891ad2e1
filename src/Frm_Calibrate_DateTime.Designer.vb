<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_DateTime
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
        Me.components = New System.ComponentModel.Container
        Me._Frame2_87 = New System.Windows.Forms.GroupBox
        Me._Frame2_88 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TimeSet_Command = New System.Windows.Forms.Button
        Me._Label68_0 = New System.Windows.Forms.Label
        Me._Label68_1 = New System.Windows.Forms.Label
        Me._Frame2_89 = New System.Windows.Forms.GroupBox
        Me.PCTime_Command = New System.Windows.Forms.Button
        Me._Frame2_90 = New System.Windows.Forms.GroupBox
        Me._Label68_2 = New System.Windows.Forms.Label
        Me.Date_Label = New System.Windows.Forms.Label
        Me._Label68_4 = New System.Windows.Forms.Label
        Me.Time_Label = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._Frame2_87.SuspendLayout()
        Me._Frame2_88.SuspendLayout()
        Me._Frame2_89.SuspendLayout()
        Me._Frame2_90.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Frame2_87
        '
        Me._Frame2_87.Controls.Add(Me._Frame2_88)
        Me._Frame2_87.Controls.Add(Me._Frame2_89)
        Me._Frame2_87.Controls.Add(Me._Frame2_90)
        Me._Frame2_87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_87.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_87.Location = New System.Drawing.Point(11, 3)
        Me._Frame2_87.Name = "_Frame2_87"
        Me._Frame2_87.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_87.Size = New System.Drawing.Size(597, 228)
        Me._Frame2_87.TabIndex = 159
        Me._Frame2_87.TabStop = False
        Me._Frame2_87.Text = "Date and time"
        '
        '_Frame2_88
        '
        Me._Frame2_88.Controls.Add(Me.DateTimePicker2)
        Me._Frame2_88.Controls.Add(Me.DateTimePicker1)
        Me._Frame2_88.Controls.Add(Me.TimeSet_Command)
        Me._Frame2_88.Controls.Add(Me._Label68_0)
        Me._Frame2_88.Controls.Add(Me._Label68_1)
        Me._Frame2_88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_88.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_88.Location = New System.Drawing.Point(12, 24)
        Me._Frame2_88.Name = "_Frame2_88"
        Me._Frame2_88.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_88.Size = New System.Drawing.Size(369, 98)
        Me._Frame2_88.TabIndex = 165
        Me._Frame2_88.TabStop = False
        Me._Frame2_88.Text = "Set module date / time to..."
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(78, 57)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker2.TabIndex = 170
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(78, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker1.TabIndex = 169
        '
        'TimeSet_Command
        '
        Me.TimeSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeSet_Command.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeSet_Command.Location = New System.Drawing.Point(241, 37)
        Me.TimeSet_Command.Name = "TimeSet_Command"
        Me.TimeSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeSet_Command.Size = New System.Drawing.Size(107, 27)
        Me.TimeSet_Command.TabIndex = 166
        Me.TimeSet_Command.Text = "Set"
        Me.TimeSet_Command.UseVisualStyleBackColor = False
        '
        '_Label68_0
        '
        Me._Label68_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label68_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_0.Location = New System.Drawing.Point(22, 22)
        Me._Label68_0.Name = "_Label68_0"
        Me._Label68_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_0.Size = New System.Drawing.Size(39, 17)
        Me._Label68_0.TabIndex = 168
        Me._Label68_0.Text = "Date"
        '
        '_Label68_1
        '
        Me._Label68_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label68_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_1.Location = New System.Drawing.Point(22, 60)
        Me._Label68_1.Name = "_Label68_1"
        Me._Label68_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_1.Size = New System.Drawing.Size(39, 17)
        Me._Label68_1.TabIndex = 167
        Me._Label68_1.Text = "Time"
        '
        '_Frame2_89
        '
        Me._Frame2_89.Controls.Add(Me.PCTime_Command)
        Me._Frame2_89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_89.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_89.Location = New System.Drawing.Point(201, 146)
        Me._Frame2_89.Name = "_Frame2_89"
        Me._Frame2_89.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_89.Size = New System.Drawing.Size(180, 64)
        Me._Frame2_89.TabIndex = 164
        Me._Frame2_89.TabStop = False
        '
        'PCTime_Command
        '
        Me.PCTime_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCTime_Command.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTime_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PCTime_Command.Location = New System.Drawing.Point(15, 22)
        Me.PCTime_Command.Name = "PCTime_Command"
        Me.PCTime_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PCTime_Command.Size = New System.Drawing.Size(151, 27)
        Me.PCTime_Command.TabIndex = 169
        Me.PCTime_Command.Text = "Use PC time"
        Me.PCTime_Command.UseVisualStyleBackColor = False
        '
        '_Frame2_90
        '
        Me._Frame2_90.Controls.Add(Me._Label68_2)
        Me._Frame2_90.Controls.Add(Me.Date_Label)
        Me._Frame2_90.Controls.Add(Me._Label68_4)
        Me._Frame2_90.Controls.Add(Me.Time_Label)
        Me._Frame2_90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_90.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_90.Location = New System.Drawing.Point(415, 20)
        Me._Frame2_90.Name = "_Frame2_90"
        Me._Frame2_90.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_90.Size = New System.Drawing.Size(168, 190)
        Me._Frame2_90.TabIndex = 159
        Me._Frame2_90.TabStop = False
        Me._Frame2_90.Text = "Current module reading"
        '
        '_Label68_2
        '
        Me._Label68_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label68_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_2.Location = New System.Drawing.Point(6, 24)
        Me._Label68_2.Name = "_Label68_2"
        Me._Label68_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_2.Size = New System.Drawing.Size(153, 17)
        Me._Label68_2.TabIndex = 163
        Me._Label68_2.Text = "Module current date"
        Me._Label68_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Date_Label
        '
        Me.Date_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Date_Label.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Date_Label.Location = New System.Drawing.Point(6, 52)
        Me.Date_Label.Name = "Date_Label"
        Me.Date_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Date_Label.Size = New System.Drawing.Size(153, 28)
        Me.Date_Label.TabIndex = 162
        Me.Date_Label.Text = "XXXX-XX-XX"
        Me.Date_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label68_4
        '
        Me._Label68_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label68_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_4.Location = New System.Drawing.Point(3, 108)
        Me._Label68_4.Name = "_Label68_4"
        Me._Label68_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_4.Size = New System.Drawing.Size(156, 17)
        Me._Label68_4.TabIndex = 161
        Me._Label68_4.Text = "Module current time"
        Me._Label68_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Time_Label
        '
        Me.Time_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Time_Label.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Time_Label.Location = New System.Drawing.Point(6, 140)
        Me.Time_Label.Name = "Time_Label"
        Me.Time_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Time_Label.Size = New System.Drawing.Size(153, 30)
        Me.Time_Label.TabIndex = 160
        Me.Time_Label.Text = "XX:XX:XX"
        Me.Time_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me._Frame2_87)
        Me.Panel1.Location = New System.Drawing.Point(1, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(629, 256)
        Me.Panel1.TabIndex = 160
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_Calibrate_DateTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 301)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_DateTime"
        Me.Text = "Frm_Calibrate_DateTime"
        Me._Frame2_87.ResumeLayout(False)
        Me._Frame2_88.ResumeLayout(False)
        Me._Frame2_89.ResumeLayout(False)
        Me._Frame2_90.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _Frame2_87 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_88 As System.Windows.Forms.GroupBox
    Public WithEvents TimeSet_Command As System.Windows.Forms.Button
    Public WithEvents _Label68_0 As System.Windows.Forms.Label
    Public WithEvents _Label68_1 As System.Windows.Forms.Label
    Public WithEvents _Frame2_89 As System.Windows.Forms.GroupBox
    Public WithEvents PCTime_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_90 As System.Windows.Forms.GroupBox
    Public WithEvents _Label68_2 As System.Windows.Forms.Label
    Public WithEvents Date_Label As System.Windows.Forms.Label
    Public WithEvents _Label68_4 As System.Windows.Forms.Label
    Public WithEvents Time_Label As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
