<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Scueduler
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
        Me._Frame2_47 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._Frame2_112 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me._Edit_Day_Combo_0 = New System.Windows.Forms.ComboBox
        Me._Label2_85 = New System.Windows.Forms.Label
        Me._Label2_84 = New System.Windows.Forms.Label
        Me._hide_Check_25 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me._Frame2_47.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me._Frame2_112.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_47)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(561, 193)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_47
        '
        Me._Frame2_47.Controls.Add(Me.Panel2)
        Me._Frame2_47.Controls.Add(Me.CheckBox1)
        Me._Frame2_47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_47.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_47.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_47.Name = "_Frame2_47"
        Me._Frame2_47.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_47.Size = New System.Drawing.Size(555, 187)
        Me._Frame2_47.TabIndex = 227
        Me._Frame2_47.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me._Frame2_112)
        Me.Panel2.Controls.Add(Me._hide_Check_25)
        Me.Panel2.Location = New System.Drawing.Point(8, 27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(535, 149)
        Me.Panel2.TabIndex = 744
        '
        '_Frame2_112
        '
        Me._Frame2_112.Controls.Add(Me.NumericUpDown1)
        Me._Frame2_112.Controls.Add(Me.DateTimePicker2)
        Me._Frame2_112.Controls.Add(Me.DateTimePicker1)
        Me._Frame2_112.Controls.Add(Me._Option1_1)
        Me._Frame2_112.Controls.Add(Me._Option1_0)
        Me._Frame2_112.Controls.Add(Me._Edit_Day_Combo_0)
        Me._Frame2_112.Controls.Add(Me._Label2_85)
        Me._Frame2_112.Controls.Add(Me._Label2_84)
        Me._Frame2_112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_112.ForeColor = System.Drawing.Color.Black
        Me._Frame2_112.Location = New System.Drawing.Point(27, 33)
        Me._Frame2_112.Name = "_Frame2_112"
        Me._Frame2_112.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_112.Size = New System.Drawing.Size(481, 105)
        Me._Frame2_112.TabIndex = 742
        Me._Frame2_112.TabStop = False
        Me._Frame2_112.Text = "Select"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(368, 33)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown1.TabIndex = 757
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "HH:mm"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(368, 71)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(80, 21)
        Me.DateTimePicker2.TabIndex = 756
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "HH:mm"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 71)
        Me.DateTimePicker1.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(89, 21)
        Me.DateTimePicker1.TabIndex = 755
        '
        '_Option1_1
        '
        Me._Option1_1.AutoSize = True
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_1.Location = New System.Drawing.Point(256, 32)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(96, 19)
        Me._Option1_1.TabIndex = 748
        Me._Option1_1.Text = "Start monthly"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.AutoSize = True
        Me._Option1_0.Checked = True
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_0.Location = New System.Drawing.Point(16, 32)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(90, 19)
        Me._Option1_0.TabIndex = 747
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Start weekly"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        '_Edit_Day_Combo_0
        '
        Me._Edit_Day_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Day_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Day_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Day_Combo_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Day_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Day_Combo_0.Location = New System.Drawing.Point(136, 32)
        Me._Edit_Day_Combo_0.Name = "_Edit_Day_Combo_0"
        Me._Edit_Day_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Day_Combo_0.Size = New System.Drawing.Size(89, 23)
        Me._Edit_Day_Combo_0.TabIndex = 743
        '
        '_Label2_85
        '
        Me._Label2_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_85.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_85.Location = New System.Drawing.Point(256, 74)
        Me._Label2_85.Name = "_Label2_85"
        Me._Label2_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_85.Size = New System.Drawing.Size(93, 17)
        Me._Label2_85.TabIndex = 754
        Me._Label2_85.Text = "Run duration"
        '
        '_Label2_84
        '
        Me._Label2_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_84.Location = New System.Drawing.Point(16, 74)
        Me._Label2_84.Name = "_Label2_84"
        Me._Label2_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_84.Size = New System.Drawing.Size(61, 17)
        Me._Label2_84.TabIndex = 751
        Me._Label2_84.Text = "Start time"
        '
        '_hide_Check_25
        '
        Me._hide_Check_25.AutoSize = True
        Me._hide_Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._hide_Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._hide_Check_25.Location = New System.Drawing.Point(27, 11)
        Me._hide_Check_25.Name = "_hide_Check_25"
        Me._hide_Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_25.Size = New System.Drawing.Size(180, 16)
        Me._hide_Check_25.TabIndex = 227
        Me._hide_Check_25.Text = "Scheduled runs are ON-LINE"
        Me._hide_Check_25.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(8, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(172, 19)
        Me.CheckBox1.TabIndex = 743
        Me.CheckBox1.Text = "Enable exercise scheduler"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Frm_Scueduler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 216)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Scueduler"
        Me.Text = "Frm_Scueduler"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_47.ResumeLayout(False)
        Me._Frame2_47.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me._Frame2_112.ResumeLayout(False)
        Me._Frame2_112.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_47 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_112 As System.Windows.Forms.GroupBox
    Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Label2_85 As System.Windows.Forms.Label
    Public WithEvents _Label2_84 As System.Windows.Forms.Label
    Public WithEvents _hide_Check_25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Public WithEvents _Edit_Day_Combo_0 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
