<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine_Bat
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
        Me._Frame2_44 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._Bat_VSet_0 = New System.Windows.Forms.HScrollBar
        Me._Label2_78 = New System.Windows.Forms.Label
        Me._Bat_VSet_1 = New System.Windows.Forms.HScrollBar
        Me._Bat_VSet_label_0 = New System.Windows.Forms.Label
        Me._Bat_VSet_label_1 = New System.Windows.Forms.Label
        Me._Label2_77 = New System.Windows.Forms.Label
        Me.CheckBox0 = New System.Windows.Forms.CheckBox
        Me._Frame2_46 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Altern_VWarn = New System.Windows.Forms.HScrollBar
        Me._Label2_81 = New System.Windows.Forms.Label
        Me.Altern_VWarn_label = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me._Frame2_45 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me._Bat_VSet_2 = New System.Windows.Forms.HScrollBar
        Me._Label2_79 = New System.Windows.Forms.Label
        Me._Bat_VSet_3 = New System.Windows.Forms.HScrollBar
        Me._Bat_VSet_label_2 = New System.Windows.Forms.Label
        Me._Bat_VSet_label_3 = New System.Windows.Forms.Label
        Me._Label2_80 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me._Frame2_44.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me._Frame2_46.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me._Frame2_45.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_44)
        Me.Panel1.Controls.Add(Me._Frame2_46)
        Me.Panel1.Controls.Add(Me._Frame2_45)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(585, 190)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_44
        '
        Me._Frame2_44.Controls.Add(Me.Panel2)
        Me._Frame2_44.Controls.Add(Me.CheckBox0)
        Me._Frame2_44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_44.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_44.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_44.Name = "_Frame2_44"
        Me._Frame2_44.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_44.Size = New System.Drawing.Size(281, 89)
        Me._Frame2_44.TabIndex = 246
        Me._Frame2_44.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me._Bat_VSet_0)
        Me.Panel2.Controls.Add(Me._Label2_78)
        Me.Panel2.Controls.Add(Me._Bat_VSet_1)
        Me.Panel2.Controls.Add(Me._Bat_VSet_label_0)
        Me.Panel2.Controls.Add(Me._Bat_VSet_label_1)
        Me.Panel2.Controls.Add(Me._Label2_77)
        Me.Panel2.Location = New System.Drawing.Point(5, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 64)
        Me.Panel2.TabIndex = 251
        '
        '_Bat_VSet_0
        '
        Me._Bat_VSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_0.LargeChange = 1
        Me._Bat_VSet_0.Location = New System.Drawing.Point(3, 24)
        Me._Bat_VSet_0.Maximum = 399
        Me._Bat_VSet_0.Name = "_Bat_VSet_0"
        Me._Bat_VSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_0.Size = New System.Drawing.Size(125, 17)
        Me._Bat_VSet_0.TabIndex = 246
        Me._Bat_VSet_0.TabStop = True
        '
        '_Label2_78
        '
        Me._Label2_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_78.Location = New System.Drawing.Point(139, 36)
        Me._Label2_78.Name = "_Label2_78"
        Me._Label2_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_78.Size = New System.Drawing.Size(124, 21)
        Me._Label2_78.TabIndex = 247
        Me._Label2_78.Text = "Under volts return"
        Me._Label2_78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Bat_VSet_1
        '
        Me._Bat_VSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_1.LargeChange = 1
        Me._Bat_VSet_1.Location = New System.Drawing.Point(139, 24)
        Me._Bat_VSet_1.Maximum = 400
        Me._Bat_VSet_1.Minimum = 1
        Me._Bat_VSet_1.Name = "_Bat_VSet_1"
        Me._Bat_VSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_1.Size = New System.Drawing.Size(125, 17)
        Me._Bat_VSet_1.TabIndex = 245
        Me._Bat_VSet_1.TabStop = True
        Me._Bat_VSet_1.Value = 4
        '
        '_Bat_VSet_label_0
        '
        Me._Bat_VSet_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Bat_VSet_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Bat_VSet_label_0.Location = New System.Drawing.Point(41, 8)
        Me._Bat_VSet_label_0.Name = "_Bat_VSet_label_0"
        Me._Bat_VSet_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_label_0.Size = New System.Drawing.Size(65, 13)
        Me._Bat_VSet_label_0.TabIndex = 250
        Me._Bat_VSet_label_0.Text = "0"
        Me._Bat_VSet_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Bat_VSet_label_1
        '
        Me._Bat_VSet_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Bat_VSet_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Bat_VSet_label_1.Location = New System.Drawing.Point(179, 8)
        Me._Bat_VSet_label_1.Name = "_Bat_VSet_label_1"
        Me._Bat_VSet_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_label_1.Size = New System.Drawing.Size(65, 17)
        Me._Bat_VSet_label_1.TabIndex = 249
        Me._Bat_VSet_label_1.Text = "0.1"
        Me._Bat_VSet_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_77
        '
        Me._Label2_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_77.Location = New System.Drawing.Point(3, 40)
        Me._Label2_77.Name = "_Label2_77"
        Me._Label2_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_77.Size = New System.Drawing.Size(125, 17)
        Me._Label2_77.TabIndex = 248
        Me._Label2_77.Text = "Under volts warning"
        Me._Label2_77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox0
        '
        Me.CheckBox0.AutoSize = True
        Me.CheckBox0.Checked = True
        Me.CheckBox0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox0.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox0.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox0.Location = New System.Drawing.Point(8, 0)
        Me.CheckBox0.Name = "CheckBox0"
        Me.CheckBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox0.Size = New System.Drawing.Size(159, 19)
        Me.CheckBox0.TabIndex = 244
        Me.CheckBox0.Text = " Plant battery under volts"
        Me.CheckBox0.UseVisualStyleBackColor = False
        '
        '_Frame2_46
        '
        Me._Frame2_46.Controls.Add(Me.Panel4)
        Me._Frame2_46.Controls.Add(Me.CheckBox2)
        Me._Frame2_46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_46.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_46.Location = New System.Drawing.Point(169, 98)
        Me._Frame2_46.Name = "_Frame2_46"
        Me._Frame2_46.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_46.Size = New System.Drawing.Size(237, 89)
        Me._Frame2_46.TabIndex = 244
        Me._Frame2_46.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Altern_VWarn)
        Me.Panel4.Controls.Add(Me._Label2_81)
        Me.Panel4.Controls.Add(Me.Altern_VWarn_label)
        Me.Panel4.Location = New System.Drawing.Point(4, 16)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(230, 64)
        Me.Panel4.TabIndex = 246
        '
        'Altern_VWarn
        '
        Me.Altern_VWarn.Cursor = System.Windows.Forms.Cursors.Default
        Me.Altern_VWarn.LargeChange = 1
        Me.Altern_VWarn.Location = New System.Drawing.Point(44, 24)
        Me.Altern_VWarn.Maximum = 390
        Me.Altern_VWarn.Name = "Altern_VWarn"
        Me.Altern_VWarn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Altern_VWarn.Size = New System.Drawing.Size(133, 17)
        Me.Altern_VWarn.TabIndex = 233
        Me.Altern_VWarn.TabStop = True
        Me.Altern_VWarn.Value = 60
        '
        '_Label2_81
        '
        Me._Label2_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_81.Location = New System.Drawing.Point(44, 41)
        Me._Label2_81.Name = "_Label2_81"
        Me._Label2_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_81.Size = New System.Drawing.Size(125, 21)
        Me._Label2_81.TabIndex = 234
        Me._Label2_81.Text = "Charge alt warning"
        Me._Label2_81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Altern_VWarn_label
        '
        Me.Altern_VWarn_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Altern_VWarn_label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Altern_VWarn_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Altern_VWarn_label.Location = New System.Drawing.Point(72, 8)
        Me.Altern_VWarn_label.Name = "Altern_VWarn_label"
        Me.Altern_VWarn_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Altern_VWarn_label.Size = New System.Drawing.Size(85, 13)
        Me.Altern_VWarn_label.TabIndex = 235
        Me.Altern_VWarn_label.Text = "6.0"
        Me.Altern_VWarn_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(11, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(162, 19)
        Me.CheckBox2.TabIndex = 245
        Me.CheckBox2.Text = " Charge alternator failure"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        '_Frame2_45
        '
        Me._Frame2_45.Controls.Add(Me.Panel3)
        Me._Frame2_45.Controls.Add(Me.CheckBox1)
        Me._Frame2_45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_45.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_45.Location = New System.Drawing.Point(301, 3)
        Me._Frame2_45.Name = "_Frame2_45"
        Me._Frame2_45.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_45.Size = New System.Drawing.Size(281, 89)
        Me._Frame2_45.TabIndex = 245
        Me._Frame2_45.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me._Bat_VSet_2)
        Me.Panel3.Controls.Add(Me._Label2_79)
        Me.Panel3.Controls.Add(Me._Bat_VSet_3)
        Me.Panel3.Controls.Add(Me._Bat_VSet_label_2)
        Me.Panel3.Controls.Add(Me._Bat_VSet_label_3)
        Me.Panel3.Controls.Add(Me._Label2_80)
        Me.Panel3.Location = New System.Drawing.Point(5, 17)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(273, 62)
        Me.Panel3.TabIndex = 246
        '
        '_Bat_VSet_2
        '
        Me._Bat_VSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_2.LargeChange = 1
        Me._Bat_VSet_2.Location = New System.Drawing.Point(3, 23)
        Me._Bat_VSet_2.Maximum = 399
        Me._Bat_VSet_2.Name = "_Bat_VSet_2"
        Me._Bat_VSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_2.Size = New System.Drawing.Size(125, 17)
        Me._Bat_VSet_2.TabIndex = 238
        Me._Bat_VSet_2.TabStop = True
        Me._Bat_VSet_2.Value = 2
        '
        '_Label2_79
        '
        Me._Label2_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_79.Location = New System.Drawing.Point(3, 39)
        Me._Label2_79.Name = "_Label2_79"
        Me._Label2_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_79.Size = New System.Drawing.Size(125, 21)
        Me._Label2_79.TabIndex = 240
        Me._Label2_79.Text = "Over volts return"
        Me._Label2_79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Bat_VSet_3
        '
        Me._Bat_VSet_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_3.LargeChange = 1
        Me._Bat_VSet_3.Location = New System.Drawing.Point(139, 23)
        Me._Bat_VSet_3.Maximum = 400
        Me._Bat_VSet_3.Minimum = 1
        Me._Bat_VSet_3.Name = "_Bat_VSet_3"
        Me._Bat_VSet_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_3.Size = New System.Drawing.Size(125, 17)
        Me._Bat_VSet_3.TabIndex = 237
        Me._Bat_VSet_3.TabStop = True
        Me._Bat_VSet_3.Value = 3
        '
        '_Bat_VSet_label_2
        '
        Me._Bat_VSet_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Bat_VSet_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Bat_VSet_label_2.Location = New System.Drawing.Point(35, 7)
        Me._Bat_VSet_label_2.Name = "_Bat_VSet_label_2"
        Me._Bat_VSet_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_label_2.Size = New System.Drawing.Size(65, 13)
        Me._Bat_VSet_label_2.TabIndex = 242
        Me._Bat_VSet_label_2.Text = "0.2"
        Me._Bat_VSet_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Bat_VSet_label_3
        '
        Me._Bat_VSet_label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Bat_VSet_label_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Bat_VSet_label_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Bat_VSet_label_3.Location = New System.Drawing.Point(171, 7)
        Me._Bat_VSet_label_3.Name = "_Bat_VSet_label_3"
        Me._Bat_VSet_label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Bat_VSet_label_3.Size = New System.Drawing.Size(65, 13)
        Me._Bat_VSet_label_3.TabIndex = 241
        Me._Bat_VSet_label_3.Text = "0.3"
        Me._Bat_VSet_label_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_80
        '
        Me._Label2_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_80.Location = New System.Drawing.Point(139, 39)
        Me._Label2_80.Name = "_Label2_80"
        Me._Label2_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_80.Size = New System.Drawing.Size(125, 17)
        Me._Label2_80.TabIndex = 239
        Me._Label2_80.Text = "Over volts warning"
        Me._Label2_80.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.CheckBox1.Size = New System.Drawing.Size(147, 19)
        Me.CheckBox1.TabIndex = 245
        Me.CheckBox1.Text = "Plant battery over volts"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Frm_Engine_Bat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 210)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Engine_Bat"
        Me.Text = "Frm_Engine_Bat"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_44.ResumeLayout(False)
        Me._Frame2_44.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me._Frame2_46.ResumeLayout(False)
        Me._Frame2_46.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me._Frame2_45.ResumeLayout(False)
        Me._Frame2_45.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_44 As System.Windows.Forms.GroupBox
    Public WithEvents _Bat_VSet_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _Bat_VSet_1 As System.Windows.Forms.HScrollBar
    Public WithEvents CheckBox0 As System.Windows.Forms.CheckBox
    Public WithEvents _Bat_VSet_label_0 As System.Windows.Forms.Label
    Public WithEvents _Bat_VSet_label_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_77 As System.Windows.Forms.Label
    Public WithEvents _Label2_78 As System.Windows.Forms.Label
    Public WithEvents _Frame2_46 As System.Windows.Forms.GroupBox
    Public WithEvents Altern_VWarn As System.Windows.Forms.HScrollBar
    Public WithEvents Altern_VWarn_label As System.Windows.Forms.Label
    Public WithEvents _Label2_81 As System.Windows.Forms.Label
    Public WithEvents _Frame2_45 As System.Windows.Forms.GroupBox
    Public WithEvents _Bat_VSet_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _Bat_VSet_3 As System.Windows.Forms.HScrollBar
    Public WithEvents _Bat_VSet_label_2 As System.Windows.Forms.Label
    Public WithEvents _Bat_VSet_label_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_79 As System.Windows.Forms.Label
    Public WithEvents _Label2_80 As System.Windows.Forms.Label
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
