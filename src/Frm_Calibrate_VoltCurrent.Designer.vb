<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_VoltCurrent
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox1.Text = "PF"
        Me.Controls.Add(Me.GroupBox1)
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(12, 18)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 23)
        Me.Button39.Text = "-"
        Me.Button39.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Button39)
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(92, 18)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 23)
        Me.Button38.Text = "+"
        Me.Button38.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Button38)
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(12, 46)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.Text = "-"
        Me.Button13.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Button13)
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(92, 46)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.Text = "+"
        Me.Button14.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Button14)
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(300, 18)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 23)
        Me.Button31.Text = "Reset"
        Me.Button31.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.Button31)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox2.Text = "SensorR"
        Me.Controls.Add(Me.GroupBox2)
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Location = New System.Drawing.Point(12, 20)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown18)
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Location = New System.Drawing.Point(12, 48)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown17)
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Location = New System.Drawing.Point(12, 76)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown16)
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(120, 18)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.Text = "Set"
        Me.Button18.UseVisualStyleBackColor = True
        Me.GroupBox2.Controls.Add(Me.Button18)
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(120, 46)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.Text = "Set"
        Me.Button17.UseVisualStyleBackColor = True
        Me.GroupBox2.Controls.Add(Me.Button17)
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(120, 74)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.Text = "Set"
        Me.Button16.UseVisualStyleBackColor = True
        Me.GroupBox2.Controls.Add(Me.Button16)
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox3.Text = "SensorD"
        Me.Controls.Add(Me.GroupBox3)
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Location = New System.Drawing.Point(12, 20)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown15)
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Location = New System.Drawing.Point(12, 48)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown19)
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(120, 18)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.Text = "Set"
        Me.Button15.UseVisualStyleBackColor = True
        Me.GroupBox3.Controls.Add(Me.Button15)
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(120, 46)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.Text = "Set"
        Me.Button19.UseVisualStyleBackColor = True
        Me.GroupBox3.Controls.Add(Me.Button19)
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(300, 18)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.Text = "Set all"
        Me.Button24.UseVisualStyleBackColor = True
        Me.GroupBox3.Controls.Add(Me.Button24)
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(300, 46)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 23)
        Me.Button32.Text = "Reset"
        Me.Button32.UseVisualStyleBackColor = True
        Me.GroupBox3.Controls.Add(Me.Button32)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(12, 350)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox4.Text = "Xishu"
        Me.Controls.Add(Me.GroupBox4)
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.Location = New System.Drawing.Point(12, 20)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown20)
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Location = New System.Drawing.Point(12, 48)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown11)
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.Location = New System.Drawing.Point(12, 76)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {6000, 0, 0, -2147483648})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(100, 21)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown10)
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(120, 18)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.Text = "Set"
        Me.Button26.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Button26)
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(120, 46)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.Text = "Set"
        Me.Button11.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Button11)
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(120, 74)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.Text = "Set"
        Me.Button10.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Button10)
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(300, 18)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.Text = "Set all"
        Me.Button27.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Button27)
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(300, 46)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 23)
        Me.Button33.Text = "Reset"
        Me.Button33.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.Button33)
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_Calibrate_VoltCurrent
        '
        Me.ClientSize = New System.Drawing.Size(584, 472)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "Frm_Calibrate_VoltCurrent"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
