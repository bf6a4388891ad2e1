<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input_Analogue_Temp1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Input_Analogue_Temp1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me._Frame2_10 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me._TemCurve_Command_0 = New System.Windows.Forms.Button
        Me._Edit_TemIn_Combo_0 = New System.Windows.Forms.ComboBox
        Me._Frame2_12 = New System.Windows.Forms.GroupBox
        Me._TInSet_Alarm_2 = New System.Windows.Forms.HScrollBar
        Me._Label2_128 = New System.Windows.Forms.Label
        Me._TInSet_Alarm_label_2 = New System.Windows.Forms.Label
        Me._Frame2_11 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me._TInSet_Alarm_1 = New System.Windows.Forms.HScrollBar
        Me._TInSet_Alarm_0 = New System.Windows.Forms.HScrollBar
        Me._Label2_127 = New System.Windows.Forms.Label
        Me._Label2_126 = New System.Windows.Forms.Label
        Me._TInSet_Alarm_label_1 = New System.Windows.Forms.Label
        Me._TInSet_Alarm_label_0 = New System.Windows.Forms.Label
        Me._hide_Check_7 = New System.Windows.Forms.CheckBox
        Me._Label2_12 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me._Frame2_10.SuspendLayout()
        Me._Frame2_12.SuspendLayout()
        Me._Frame2_11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me._Frame2_10)
        Me.Panel1.Location = New System.Drawing.Point(7, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 383)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(3, 283)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(497, 97)
        Me.GroupBox1.TabIndex = 496
        Me.GroupBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.HScrollBar1)
        Me.Panel3.Controls.Add(Me.HScrollBar2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(5, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(484, 74)
        Me.Panel3.TabIndex = 500
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(239, 28)
        Me.HScrollBar1.Maximum = 140
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar1.Size = New System.Drawing.Size(223, 21)
        Me.HScrollBar1.TabIndex = 31
        Me.HScrollBar1.TabStop = True
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(3, 28)
        Me.HScrollBar2.Maximum = 140
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar2.Size = New System.Drawing.Size(225, 21)
        Me.HScrollBar2.TabIndex = 30
        Me.HScrollBar2.TabStop = True
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(298, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(122, 17)
        Me.Label1.TabIndex = 499
        Me.Label1.Text = "Pre-alarm  return"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(67, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 498
        Me.Label2.Text = "Pre alarm trip"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(253, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(193, 17)
        Me.Label3.TabIndex = 497
        Me.Label3.Text = "90°C        194°F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(19, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(197, 17)
        Me.Label4.TabIndex = 496
        Me.Label4.Text = "88°C        190°F"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(8, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(162, 19)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "Low coolant temperature"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        '_Frame2_10
        '
        Me._Frame2_10.Controls.Add(Me.Label5)
        Me._Frame2_10.Controls.Add(Me.ComboBox1)
        Me._Frame2_10.Controls.Add(Me._TemCurve_Command_0)
        Me._Frame2_10.Controls.Add(Me._Edit_TemIn_Combo_0)
        Me._Frame2_10.Controls.Add(Me._Frame2_12)
        Me._Frame2_10.Controls.Add(Me._Frame2_11)
        Me._Frame2_10.Controls.Add(Me._Label2_12)
        Me._Frame2_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_10.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_10.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_10.Name = "_Frame2_10"
        Me._Frame2_10.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_10.Size = New System.Drawing.Size(497, 274)
        Me._Frame2_10.TabIndex = 495
        Me._Frame2_10.TabStop = False
        Me._Frame2_10.Text = "High coolanttemperature"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(266, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(221, 15)
        Me.Label5.TabIndex = 517
        Me.Label5.Text = "Temperature sensor open circuit action"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(302, 233)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(131, 23)
        Me.ComboBox1.TabIndex = 516
        '
        '_TemCurve_Command_0
        '
        Me._TemCurve_Command_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TemCurve_Command_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._TemCurve_Command_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._TemCurve_Command_0.Image = CType(resources.GetObject("_TemCurve_Command_0.Image"), System.Drawing.Image)
        Me._TemCurve_Command_0.Location = New System.Drawing.Point(354, 25)
        Me._TemCurve_Command_0.Name = "_TemCurve_Command_0"
        Me._TemCurve_Command_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TemCurve_Command_0.Size = New System.Drawing.Size(33, 27)
        Me._TemCurve_Command_0.TabIndex = 28
        Me._TemCurve_Command_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._TemCurve_Command_0.UseVisualStyleBackColor = False
        '
        '_Edit_TemIn_Combo_0
        '
        Me._Edit_TemIn_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_TemIn_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_TemIn_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_TemIn_Combo_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_TemIn_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_TemIn_Combo_0.Location = New System.Drawing.Point(130, 29)
        Me._Edit_TemIn_Combo_0.Name = "_Edit_TemIn_Combo_0"
        Me._Edit_TemIn_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_TemIn_Combo_0.Size = New System.Drawing.Size(201, 22)
        Me._Edit_TemIn_Combo_0.TabIndex = 27
        '
        '_Frame2_12
        '
        Me._Frame2_12.Controls.Add(Me._TInSet_Alarm_2)
        Me._Frame2_12.Controls.Add(Me._Label2_128)
        Me._Frame2_12.Controls.Add(Me._TInSet_Alarm_label_2)
        Me._Frame2_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_12.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_12.Location = New System.Drawing.Point(8, 171)
        Me._Frame2_12.Name = "_Frame2_12"
        Me._Frame2_12.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_12.Size = New System.Drawing.Size(241, 97)
        Me._Frame2_12.TabIndex = 500
        Me._Frame2_12.TabStop = False
        Me._Frame2_12.Text = "Shutdown"
        '
        '_TInSet_Alarm_2
        '
        Me._TInSet_Alarm_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_2.LargeChange = 1
        Me._TInSet_Alarm_2.Location = New System.Drawing.Point(8, 46)
        Me._TInSet_Alarm_2.Maximum = 140
        Me._TInSet_Alarm_2.Name = "_TInSet_Alarm_2"
        Me._TInSet_Alarm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_2.Size = New System.Drawing.Size(225, 21)
        Me._TInSet_Alarm_2.TabIndex = 32
        Me._TInSet_Alarm_2.TabStop = True
        Me._TInSet_Alarm_2.Value = 80
        '
        '_Label2_128
        '
        Me._Label2_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_128.Location = New System.Drawing.Point(64, 72)
        Me._Label2_128.Name = "_Label2_128"
        Me._Label2_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_128.Size = New System.Drawing.Size(111, 13)
        Me._Label2_128.TabIndex = 502
        Me._Label2_128.Text = "Shutdown level"
        Me._Label2_128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TInSet_Alarm_label_2
        '
        Me._TInSet_Alarm_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TInSet_Alarm_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TInSet_Alarm_label_2.Location = New System.Drawing.Point(24, 24)
        Me._TInSet_Alarm_label_2.Name = "_TInSet_Alarm_label_2"
        Me._TInSet_Alarm_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_label_2.Size = New System.Drawing.Size(195, 17)
        Me._TInSet_Alarm_label_2.TabIndex = 501
        Me._TInSet_Alarm_label_2.Text = "95°C        203°F"
        Me._TInSet_Alarm_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_11
        '
        Me._Frame2_11.Controls.Add(Me.Panel2)
        Me._Frame2_11.Controls.Add(Me._hide_Check_7)
        Me._Frame2_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_11.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_11.Location = New System.Drawing.Point(8, 68)
        Me._Frame2_11.Name = "_Frame2_11"
        Me._Frame2_11.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_11.Size = New System.Drawing.Size(481, 97)
        Me._Frame2_11.TabIndex = 495
        Me._Frame2_11.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me._TInSet_Alarm_1)
        Me.Panel2.Controls.Add(Me._TInSet_Alarm_0)
        Me.Panel2.Controls.Add(Me._Label2_127)
        Me.Panel2.Controls.Add(Me._Label2_126)
        Me.Panel2.Controls.Add(Me._TInSet_Alarm_label_1)
        Me.Panel2.Controls.Add(Me._TInSet_Alarm_label_0)
        Me.Panel2.Location = New System.Drawing.Point(5, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(473, 75)
        Me.Panel2.TabIndex = 500
        '
        '_TInSet_Alarm_1
        '
        Me._TInSet_Alarm_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_1.LargeChange = 1
        Me._TInSet_Alarm_1.Location = New System.Drawing.Point(239, 28)
        Me._TInSet_Alarm_1.Maximum = 140
        Me._TInSet_Alarm_1.Name = "_TInSet_Alarm_1"
        Me._TInSet_Alarm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_1.Size = New System.Drawing.Size(223, 21)
        Me._TInSet_Alarm_1.TabIndex = 31
        Me._TInSet_Alarm_1.TabStop = True
        Me._TInSet_Alarm_1.Value = 80
        '
        '_TInSet_Alarm_0
        '
        Me._TInSet_Alarm_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_0.LargeChange = 1
        Me._TInSet_Alarm_0.Location = New System.Drawing.Point(3, 28)
        Me._TInSet_Alarm_0.Maximum = 140
        Me._TInSet_Alarm_0.Name = "_TInSet_Alarm_0"
        Me._TInSet_Alarm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_0.Size = New System.Drawing.Size(225, 21)
        Me._TInSet_Alarm_0.TabIndex = 30
        Me._TInSet_Alarm_0.TabStop = True
        Me._TInSet_Alarm_0.Value = 80
        '
        '_Label2_127
        '
        Me._Label2_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_127.Location = New System.Drawing.Point(286, 56)
        Me._Label2_127.Name = "_Label2_127"
        Me._Label2_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_127.Size = New System.Drawing.Size(126, 17)
        Me._Label2_127.TabIndex = 499
        Me._Label2_127.Text = "Pre-alarm trip"
        Me._Label2_127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_126
        '
        Me._Label2_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_126.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_126.Location = New System.Drawing.Point(67, 54)
        Me._Label2_126.Name = "_Label2_126"
        Me._Label2_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_126.Size = New System.Drawing.Size(97, 17)
        Me._Label2_126.TabIndex = 498
        Me._Label2_126.Text = "Pre alarm return"
        Me._Label2_126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TInSet_Alarm_label_1
        '
        Me._TInSet_Alarm_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TInSet_Alarm_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TInSet_Alarm_label_1.Location = New System.Drawing.Point(253, 8)
        Me._TInSet_Alarm_label_1.Name = "_TInSet_Alarm_label_1"
        Me._TInSet_Alarm_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_label_1.Size = New System.Drawing.Size(193, 17)
        Me._TInSet_Alarm_label_1.TabIndex = 497
        Me._TInSet_Alarm_label_1.Text = "90°C        194°F"
        Me._TInSet_Alarm_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TInSet_Alarm_label_0
        '
        Me._TInSet_Alarm_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TInSet_Alarm_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TInSet_Alarm_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TInSet_Alarm_label_0.Location = New System.Drawing.Point(19, 8)
        Me._TInSet_Alarm_label_0.Name = "_TInSet_Alarm_label_0"
        Me._TInSet_Alarm_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TInSet_Alarm_label_0.Size = New System.Drawing.Size(197, 17)
        Me._TInSet_Alarm_label_0.TabIndex = 496
        Me._TInSet_Alarm_label_0.Text = "88°C        190°F"
        Me._TInSet_Alarm_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_hide_Check_7
        '
        Me._hide_Check_7.AutoSize = True
        Me._hide_Check_7.Checked = True
        Me._hide_Check_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me._hide_Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._hide_Check_7.ForeColor = System.Drawing.Color.Blue
        Me._hide_Check_7.Location = New System.Drawing.Point(8, 2)
        Me._hide_Check_7.Name = "_hide_Check_7"
        Me._hide_Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_7.Size = New System.Drawing.Size(81, 19)
        Me._hide_Check_7.TabIndex = 29
        Me._hide_Check_7.Text = "Pre-alarm"
        Me._hide_Check_7.UseVisualStyleBackColor = False
        '
        '_Label2_12
        '
        Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_12.Location = New System.Drawing.Point(38, 29)
        Me._Label2_12.Name = "_Label2_12"
        Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_12.Size = New System.Drawing.Size(101, 25)
        Me._Label2_12.TabIndex = 503
        Me._Label2_12.Text = "Input type"
        '
        'Frm_Input_Analogue_Temp1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 421)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input_Analogue_Temp1"
        Me.Text = "Frm_Input_Analogue_Temp1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me._Frame2_10.ResumeLayout(False)
        Me._Frame2_10.PerformLayout()
        Me._Frame2_12.ResumeLayout(False)
        Me._Frame2_11.ResumeLayout(False)
        Me._Frame2_11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_10 As System.Windows.Forms.GroupBox
    Public WithEvents _TemCurve_Command_0 As System.Windows.Forms.Button
    Public WithEvents _Edit_TemIn_Combo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Frame2_12 As System.Windows.Forms.GroupBox
    Public WithEvents _TInSet_Alarm_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label2_128 As System.Windows.Forms.Label
    Public WithEvents _TInSet_Alarm_label_2 As System.Windows.Forms.Label
    Public WithEvents _Frame2_11 As System.Windows.Forms.GroupBox
    Public WithEvents _TInSet_Alarm_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _TInSet_Alarm_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _hide_Check_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Label2_127 As System.Windows.Forms.Label
    Public WithEvents _Label2_126 As System.Windows.Forms.Label
    Public WithEvents _TInSet_Alarm_label_1 As System.Windows.Forms.Label
    Public WithEvents _TInSet_Alarm_label_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_12 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
