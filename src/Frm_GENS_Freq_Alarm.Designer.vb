<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GENS_Freq_Alarm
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Gen_FSet = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Gen_FSet_label = New System.Windows.Forms.Label
        Me.Frame2_36 = New System.Windows.Forms.GroupBox
        Me._Frame2_37 = New System.Windows.Forms.GroupBox
        Me.hide_Check_3 = New System.Windows.Forms.CheckBox
        Me.Gen_OFSet_0 = New System.Windows.Forms.HScrollBar
        Me.Gen_OFSet_1 = New System.Windows.Forms.HScrollBar
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Gen_OFSet_label_0 = New System.Windows.Forms.Label
        Me.Gen_OFSet_label_1 = New System.Windows.Forms.Label
        Me.Frame2_38 = New System.Windows.Forms.GroupBox
        Me.Gen_OFSet_2 = New System.Windows.Forms.HScrollBar
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Gen_OFSet_label_2 = New System.Windows.Forms.Label
        Me.Frame2_32 = New System.Windows.Forms.GroupBox
        Me._Frame2_33 = New System.Windows.Forms.GroupBox
        Me.hide_Check_1 = New System.Windows.Forms.CheckBox
        Me.Gen_UFSet_0 = New System.Windows.Forms.HScrollBar
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Gen_UFSet_label_0 = New System.Windows.Forms.Label
        Me._Frame2_34 = New System.Windows.Forms.GroupBox
        Me.hide_Check_2 = New System.Windows.Forms.CheckBox
        Me.Gen_UFSet_1 = New System.Windows.Forms.HScrollBar
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Gen_UFSet_label_1 = New System.Windows.Forms.Label
        Me.Frame2_35 = New System.Windows.Forms.GroupBox
        Me.Gen_UFSet_2 = New System.Windows.Forms.HScrollBar
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Gen_UFSet_label_2 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame2_36.SuspendLayout()
        Me._Frame2_37.SuspendLayout()
        Me.Frame2_38.SuspendLayout()
        Me.Frame2_32.SuspendLayout()
        Me._Frame2_33.SuspendLayout()
        Me._Frame2_34.SuspendLayout()
        Me.Frame2_35.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Frame2_36)
        Me.Panel1.Controls.Add(Me.Frame2_32)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 374)
        Me.Panel1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(333, 210)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(166, 23)
        Me.ComboBox1.TabIndex = 340
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(325, 172)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(174, 19)
        Me.CheckBox1.TabIndex = 339
        Me.CheckBox1.Text = "Alternative frequency select"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Gen_FSet)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Gen_FSet_label)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(3, 146)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(255, 106)
        Me.GroupBox1.TabIndex = 311
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nominal generator frequency"
        '
        'Gen_FSet
        '
        Me.Gen_FSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_FSet.LargeChange = 1
        Me.Gen_FSet.Location = New System.Drawing.Point(24, 50)
        Me.Gen_FSet.Maximum = 750
        Me.Gen_FSet.Name = "Gen_FSet"
        Me.Gen_FSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_FSet.Size = New System.Drawing.Size(204, 17)
        Me.Gen_FSet.TabIndex = 303
        Me.Gen_FSet.TabStop = True
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(65, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(117, 17)
        Me.Label2.TabIndex = 305
        Me.Label2.Text = "Nominal frequency"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_FSet_label
        '
        Me.Gen_FSet_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_FSet_label.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_FSet_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_FSet_label.Location = New System.Drawing.Point(77, 32)
        Me.Gen_FSet_label.Name = "Gen_FSet_label"
        Me.Gen_FSet_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_FSet_label.Size = New System.Drawing.Size(91, 13)
        Me.Gen_FSet_label.TabIndex = 304
        Me.Gen_FSet_label.Text = "0"
        Me.Gen_FSet_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2_36
        '
        Me.Frame2_36.Controls.Add(Me._Frame2_37)
        Me.Frame2_36.Controls.Add(Me.Frame2_38)
        Me.Frame2_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_36.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_36.Location = New System.Drawing.Point(3, 258)
        Me.Frame2_36.Name = "Frame2_36"
        Me.Frame2_36.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_36.Size = New System.Drawing.Size(545, 113)
        Me.Frame2_36.TabIndex = 310
        Me.Frame2_36.TabStop = False
        Me.Frame2_36.Text = "Generator over frequency settings"
        '
        '_Frame2_37
        '
        Me._Frame2_37.Controls.Add(Me.hide_Check_3)
        Me._Frame2_37.Controls.Add(Me.Gen_OFSet_0)
        Me._Frame2_37.Controls.Add(Me.Gen_OFSet_1)
        Me._Frame2_37.Controls.Add(Me.Label2_5)
        Me._Frame2_37.Controls.Add(Me.Label2_4)
        Me._Frame2_37.Controls.Add(Me.Gen_OFSet_label_0)
        Me._Frame2_37.Controls.Add(Me.Gen_OFSet_label_1)
        Me._Frame2_37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_37.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_37.Location = New System.Drawing.Point(16, 20)
        Me._Frame2_37.Name = "_Frame2_37"
        Me._Frame2_37.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_37.Size = New System.Drawing.Size(333, 85)
        Me._Frame2_37.TabIndex = 310
        Me._Frame2_37.TabStop = False
        '
        'hide_Check_3
        '
        Me.hide_Check_3.AutoSize = True
        Me.hide_Check_3.Checked = True
        Me.hide_Check_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_3.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_3.Location = New System.Drawing.Point(8, 0)
        Me.hide_Check_3.Name = "hide_Check_3"
        Me.hide_Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_3.Size = New System.Drawing.Size(81, 19)
        Me.hide_Check_3.TabIndex = 313
        Me.hide_Check_3.Text = "Pre-alarm"
        Me.hide_Check_3.UseVisualStyleBackColor = False
        '
        'Gen_OFSet_0
        '
        Me.Gen_OFSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_0.LargeChange = 1
        Me.Gen_OFSet_0.Location = New System.Drawing.Point(28, 36)
        Me.Gen_OFSet_0.Maximum = 750
        Me.Gen_OFSet_0.Name = "Gen_OFSet_0"
        Me.Gen_OFSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_0.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OFSet_0.TabIndex = 312
        Me.Gen_OFSet_0.TabStop = True
        '
        'Gen_OFSet_1
        '
        Me.Gen_OFSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_1.LargeChange = 1
        Me.Gen_OFSet_1.Location = New System.Drawing.Point(184, 36)
        Me.Gen_OFSet_1.Maximum = 750
        Me.Gen_OFSet_1.Name = "Gen_OFSet_1"
        Me.Gen_OFSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_1.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OFSet_1.TabIndex = 311
        Me.Gen_OFSet_1.TabStop = True
        Me.Gen_OFSet_1.Value = 1
        '
        'Label2_5
        '
        Me.Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_5.Location = New System.Drawing.Point(200, 60)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_5.Size = New System.Drawing.Size(89, 17)
        Me.Label2_5.TabIndex = 317
        Me.Label2_5.Text = "Pre-alarm trip"
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_4
        '
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_4.Location = New System.Drawing.Point(40, 60)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_4.Size = New System.Drawing.Size(97, 17)
        Me.Label2_4.TabIndex = 316
        Me.Label2_4.Text = "Pre alarm return"
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OFSet_label_0
        '
        Me.Gen_OFSet_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_label_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OFSet_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OFSet_label_0.Location = New System.Drawing.Point(36, 21)
        Me.Gen_OFSet_label_0.Name = "Gen_OFSet_label_0"
        Me.Gen_OFSet_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_label_0.Size = New System.Drawing.Size(97, 15)
        Me.Gen_OFSet_label_0.TabIndex = 315
        Me.Gen_OFSet_label_0.Text = "0"
        Me.Gen_OFSet_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OFSet_label_1
        '
        Me.Gen_OFSet_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_label_1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OFSet_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OFSet_label_1.Location = New System.Drawing.Point(190, 20)
        Me.Gen_OFSet_label_1.Name = "Gen_OFSet_label_1"
        Me.Gen_OFSet_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_label_1.Size = New System.Drawing.Size(95, 13)
        Me.Gen_OFSet_label_1.TabIndex = 314
        Me.Gen_OFSet_label_1.Text = "0.1"
        Me.Gen_OFSet_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2_38
        '
        Me.Frame2_38.Controls.Add(Me.Gen_OFSet_2)
        Me.Frame2_38.Controls.Add(Me.Label2_6)
        Me.Frame2_38.Controls.Add(Me.Gen_OFSet_label_2)
        Me.Frame2_38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_38.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_38.Location = New System.Drawing.Point(368, 20)
        Me.Frame2_38.Name = "Frame2_38"
        Me.Frame2_38.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_38.Size = New System.Drawing.Size(157, 85)
        Me.Frame2_38.TabIndex = 306
        Me.Frame2_38.TabStop = False
        Me.Frame2_38.Text = "Shutdown"
        '
        'Gen_OFSet_2
        '
        Me.Gen_OFSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_2.LargeChange = 1
        Me.Gen_OFSet_2.Location = New System.Drawing.Point(20, 36)
        Me.Gen_OFSet_2.Maximum = 750
        Me.Gen_OFSet_2.Name = "Gen_OFSet_2"
        Me.Gen_OFSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_2.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OFSet_2.TabIndex = 307
        Me.Gen_OFSet_2.TabStop = True
        Me.Gen_OFSet_2.Value = 2
        '
        'Label2_6
        '
        Me.Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_6.Location = New System.Drawing.Point(24, 60)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_6.Size = New System.Drawing.Size(113, 17)
        Me.Label2_6.TabIndex = 309
        Me.Label2_6.Text = "Over frequency trip"
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OFSet_label_2
        '
        Me.Gen_OFSet_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OFSet_label_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OFSet_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OFSet_label_2.Location = New System.Drawing.Point(32, 20)
        Me.Gen_OFSet_label_2.Name = "Gen_OFSet_label_2"
        Me.Gen_OFSet_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OFSet_label_2.Size = New System.Drawing.Size(87, 13)
        Me.Gen_OFSet_label_2.TabIndex = 308
        Me.Gen_OFSet_label_2.Text = "0.2"
        Me.Gen_OFSet_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2_32
        '
        Me.Frame2_32.Controls.Add(Me._Frame2_33)
        Me.Frame2_32.Controls.Add(Me._Frame2_34)
        Me.Frame2_32.Controls.Add(Me.Frame2_35)
        Me.Frame2_32.Controls.Add(Me.Label2_7)
        Me.Frame2_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_32.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_32.Location = New System.Drawing.Point(3, 3)
        Me.Frame2_32.Name = "Frame2_32"
        Me.Frame2_32.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_32.Size = New System.Drawing.Size(545, 137)
        Me.Frame2_32.TabIndex = 309
        Me.Frame2_32.TabStop = False
        Me.Frame2_32.Text = "Generator under frequency settings"
        '
        '_Frame2_33
        '
        Me._Frame2_33.Controls.Add(Me.hide_Check_1)
        Me._Frame2_33.Controls.Add(Me.Gen_UFSet_0)
        Me._Frame2_33.Controls.Add(Me.Label2_1)
        Me._Frame2_33.Controls.Add(Me.Gen_UFSet_label_0)
        Me._Frame2_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_33.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_33.Location = New System.Drawing.Point(16, 16)
        Me._Frame2_33.Name = "_Frame2_33"
        Me._Frame2_33.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_33.Size = New System.Drawing.Size(153, 81)
        Me._Frame2_33.TabIndex = 298
        Me._Frame2_33.TabStop = False
        '
        'hide_Check_1
        '
        Me.hide_Check_1.AutoSize = True
        Me.hide_Check_1.Checked = True
        Me.hide_Check_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_1.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_1.Location = New System.Drawing.Point(4, 0)
        Me.hide_Check_1.Name = "hide_Check_1"
        Me.hide_Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_1.Size = New System.Drawing.Size(81, 19)
        Me.hide_Check_1.TabIndex = 300
        Me.hide_Check_1.Text = "Shutdown"
        Me.hide_Check_1.UseVisualStyleBackColor = False
        '
        'Gen_UFSet_0
        '
        Me.Gen_UFSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_0.LargeChange = 1
        Me.Gen_UFSet_0.Location = New System.Drawing.Point(20, 40)
        Me.Gen_UFSet_0.Maximum = 750
        Me.Gen_UFSet_0.Name = "Gen_UFSet_0"
        Me.Gen_UFSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_0.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UFSet_0.TabIndex = 299
        Me.Gen_UFSet_0.TabStop = True
        '
        'Label2_1
        '
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_1.Location = New System.Drawing.Point(24, 60)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_1.Size = New System.Drawing.Size(117, 17)
        Me.Label2_1.TabIndex = 302
        Me.Label2_1.Text = "Under frequency trip"
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UFSet_label_0
        '
        Me.Gen_UFSet_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_label_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UFSet_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UFSet_label_0.Location = New System.Drawing.Point(30, 22)
        Me.Gen_UFSet_label_0.Name = "Gen_UFSet_label_0"
        Me.Gen_UFSet_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_label_0.Size = New System.Drawing.Size(91, 13)
        Me.Gen_UFSet_label_0.TabIndex = 301
        Me.Gen_UFSet_label_0.Text = "0"
        Me.Gen_UFSet_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_34
        '
        Me._Frame2_34.Controls.Add(Me.hide_Check_2)
        Me._Frame2_34.Controls.Add(Me.Gen_UFSet_1)
        Me._Frame2_34.Controls.Add(Me.Label2_2)
        Me._Frame2_34.Controls.Add(Me.Gen_UFSet_label_1)
        Me._Frame2_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_34.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_34.Location = New System.Drawing.Point(188, 16)
        Me._Frame2_34.Name = "_Frame2_34"
        Me._Frame2_34.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_34.Size = New System.Drawing.Size(161, 81)
        Me._Frame2_34.TabIndex = 293
        Me._Frame2_34.TabStop = False
        '
        'hide_Check_2
        '
        Me.hide_Check_2.AutoSize = True
        Me.hide_Check_2.Checked = True
        Me.hide_Check_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_2.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_2.Location = New System.Drawing.Point(8, 0)
        Me.hide_Check_2.Name = "hide_Check_2"
        Me.hide_Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_2.Size = New System.Drawing.Size(81, 19)
        Me.hide_Check_2.TabIndex = 295
        Me.hide_Check_2.Text = "Pre-alarm"
        Me.hide_Check_2.UseVisualStyleBackColor = False
        '
        'Gen_UFSet_1
        '
        Me.Gen_UFSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_1.LargeChange = 1
        Me.Gen_UFSet_1.Location = New System.Drawing.Point(20, 40)
        Me.Gen_UFSet_1.Maximum = 750
        Me.Gen_UFSet_1.Name = "Gen_UFSet_1"
        Me.Gen_UFSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_1.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UFSet_1.TabIndex = 294
        Me.Gen_UFSet_1.TabStop = True
        Me.Gen_UFSet_1.Value = 1
        '
        'Label2_2
        '
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_2.Location = New System.Drawing.Point(40, 60)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_2.Size = New System.Drawing.Size(89, 17)
        Me.Label2_2.TabIndex = 297
        Me.Label2_2.Text = "Pre-alarm trip"
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UFSet_label_1
        '
        Me.Gen_UFSet_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_label_1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UFSet_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UFSet_label_1.Location = New System.Drawing.Point(28, 22)
        Me.Gen_UFSet_label_1.Name = "Gen_UFSet_label_1"
        Me.Gen_UFSet_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_label_1.Size = New System.Drawing.Size(99, 13)
        Me.Gen_UFSet_label_1.TabIndex = 296
        Me.Gen_UFSet_label_1.Text = "0.1"
        Me.Gen_UFSet_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2_35
        '
        Me.Frame2_35.Controls.Add(Me.Gen_UFSet_2)
        Me.Frame2_35.Controls.Add(Me.Label2_3)
        Me.Frame2_35.Controls.Add(Me.Gen_UFSet_label_2)
        Me.Frame2_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_35.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_35.Location = New System.Drawing.Point(368, 16)
        Me.Frame2_35.Name = "Frame2_35"
        Me.Frame2_35.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_35.Size = New System.Drawing.Size(153, 81)
        Me.Frame2_35.TabIndex = 289
        Me.Frame2_35.TabStop = False
        Me.Frame2_35.Text = "Loading frequency"
        '
        'Gen_UFSet_2
        '
        Me.Gen_UFSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_2.LargeChange = 1
        Me.Gen_UFSet_2.Location = New System.Drawing.Point(24, 40)
        Me.Gen_UFSet_2.Maximum = 750
        Me.Gen_UFSet_2.Name = "Gen_UFSet_2"
        Me.Gen_UFSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_2.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UFSet_2.TabIndex = 290
        Me.Gen_UFSet_2.TabStop = True
        Me.Gen_UFSet_2.Value = 2
        '
        'Label2_3
        '
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_3.Location = New System.Drawing.Point(28, 60)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_3.Size = New System.Drawing.Size(109, 17)
        Me.Label2_3.TabIndex = 292
        Me.Label2_3.Text = "Loading  frequency"
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UFSet_label_2
        '
        Me.Gen_UFSet_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UFSet_label_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UFSet_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UFSet_label_2.Location = New System.Drawing.Point(32, 24)
        Me.Gen_UFSet_label_2.Name = "Gen_UFSet_label_2"
        Me.Gen_UFSet_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UFSet_label_2.Size = New System.Drawing.Size(97, 13)
        Me.Gen_UFSet_label_2.TabIndex = 291
        Me.Gen_UFSet_label_2.Text = "0.2"
        Me.Gen_UFSet_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_7
        '
        Me.Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_7.Location = New System.Drawing.Point(116, 104)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_7.Size = New System.Drawing.Size(341, 29)
        Me.Label2_7.TabIndex = 303
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_GENS_Freq_Alarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(572, 399)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GENS_Freq_Alarm"
        Me.Text = "Frm_GENS_Freq_Alarm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Frame2_36.ResumeLayout(False)
        Me._Frame2_37.ResumeLayout(False)
        Me._Frame2_37.PerformLayout()
        Me.Frame2_38.ResumeLayout(False)
        Me.Frame2_32.ResumeLayout(False)
        Me._Frame2_33.ResumeLayout(False)
        Me._Frame2_33.PerformLayout()
        Me._Frame2_34.ResumeLayout(False)
        Me._Frame2_34.PerformLayout()
        Me.Frame2_35.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Frame2_36 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_37 As System.Windows.Forms.GroupBox
    Public WithEvents hide_Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents Gen_OFSet_0 As System.Windows.Forms.HScrollBar
    Public WithEvents Gen_OFSet_1 As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_5 As System.Windows.Forms.Label
    Public WithEvents Label2_4 As System.Windows.Forms.Label
    Public WithEvents Gen_OFSet_label_0 As System.Windows.Forms.Label
    Public WithEvents Gen_OFSet_label_1 As System.Windows.Forms.Label
    Public WithEvents Frame2_38 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_OFSet_2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_6 As System.Windows.Forms.Label
    Public WithEvents Gen_OFSet_label_2 As System.Windows.Forms.Label
    Public WithEvents Frame2_32 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_33 As System.Windows.Forms.GroupBox
    Public WithEvents hide_Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents Gen_UFSet_0 As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_1 As System.Windows.Forms.Label
    Public WithEvents Gen_UFSet_label_0 As System.Windows.Forms.Label
    Public WithEvents _Frame2_34 As System.Windows.Forms.GroupBox
    Public WithEvents hide_Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents Gen_UFSet_1 As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_2 As System.Windows.Forms.Label
    Public WithEvents Gen_UFSet_label_1 As System.Windows.Forms.Label
    Public WithEvents Frame2_35 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_UFSet_2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_3 As System.Windows.Forms.Label
    Public WithEvents Gen_UFSet_label_2 As System.Windows.Forms.Label
    Public WithEvents Label2_7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_FSet As System.Windows.Forms.HScrollBar
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Gen_FSet_label As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
