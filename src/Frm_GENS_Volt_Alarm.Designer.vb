<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GENS_Volt_Alarm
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Gen_VSet_Label = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Gen_VSet = New System.Windows.Forms.HScrollBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Gen_OVSet_2 = New System.Windows.Forms.HScrollBar()
        Me._Label2_54 = New System.Windows.Forms.Label()
        Me.Gen_OVSet_Label_2 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Gen_OVSet_1 = New System.Windows.Forms.HScrollBar()
        Me.Gen_OVSet_0 = New System.Windows.Forms.HScrollBar()
        Me.hide_Check_3 = New System.Windows.Forms.CheckBox()
        Me._Label2_52 = New System.Windows.Forms.Label()
        Me._Label2_53 = New System.Windows.Forms.Label()
        Me.Gen_OVSet_Label_0 = New System.Windows.Forms.Label()
        Me.Gen_OVSet_Label_1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Gen_UVSet_2 = New System.Windows.Forms.HScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Gen_UVSet_Label_2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Gen_UVSet_1 = New System.Windows.Forms.HScrollBar()
        Me.hide_Check_2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Gen_UVSet_Label_1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Gen_UVSet_0 = New System.Windows.Forms.HScrollBar()
        Me.hide_Check_1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gen_UVSet_Label_0 = New System.Windows.Forms.Label()
        Me._Label2_51 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 383)
        Me.Panel1.TabIndex = 334
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(335, 220)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(166, 23)
        Me.ComboBox1.TabIndex = 338
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(341, 186)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(160, 19)
        Me.CheckBox1.TabIndex = 337
        Me.CheckBox1.Text = "Alternative voltage select"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Gen_VSet_Label)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Gen_VSet)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(3, 156)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 93)
        Me.GroupBox5.TabIndex = 336
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Nominal generatol voltage"
        '
        'Gen_VSet_Label
        '
        Me.Gen_VSet_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_VSet_Label.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_VSet_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_VSet_Label.Location = New System.Drawing.Point(93, 23)
        Me.Gen_VSet_Label.Name = "Gen_VSet_Label"
        Me.Gen_VSet_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_VSet_Label.Size = New System.Drawing.Size(90, 15)
        Me.Gen_VSet_Label.TabIndex = 347
        Me.Gen_VSet_Label.Text = "50"
        Me.Gen_VSet_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(80, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 346
        Me.Label4.Text = "Nominal voltage"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_VSet
        '
        Me.Gen_VSet.LargeChange = 1
        Me.Gen_VSet.Location = New System.Drawing.Point(36, 38)
        Me.Gen_VSet.Maximum = 1300
        Me.Gen_VSet.Minimum = 50
        Me.Gen_VSet.Name = "Gen_VSet"
        Me.Gen_VSet.Size = New System.Drawing.Size(190, 17)
        Me.Gen_VSet.TabIndex = 0
        Me.Gen_VSet.Value = 53
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(3, 267)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(545, 113)
        Me.GroupBox6.TabIndex = 334
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Generator over voltage settings"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Gen_OVSet_2)
        Me.GroupBox8.Controls.Add(Me._Label2_54)
        Me.GroupBox8.Controls.Add(Me.Gen_OVSet_Label_2)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(368, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(157, 85)
        Me.GroupBox8.TabIndex = 327
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Shutdown"
        '
        'Gen_OVSet_2
        '
        Me.Gen_OVSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_2.LargeChange = 1
        Me.Gen_OVSet_2.Location = New System.Drawing.Point(20, 36)
        Me.Gen_OVSet_2.Maximum = 1300
        Me.Gen_OVSet_2.Minimum = 50
        Me.Gen_OVSet_2.Name = "Gen_OVSet_2"
        Me.Gen_OVSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_2.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OVSet_2.TabIndex = 328
        Me.Gen_OVSet_2.TabStop = True
        Me.Gen_OVSet_2.Value = 56
        '
        '_Label2_54
        '
        Me._Label2_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_54.Location = New System.Drawing.Point(37, 60)
        Me._Label2_54.Name = "_Label2_54"
        Me._Label2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_54.Size = New System.Drawing.Size(93, 17)
        Me._Label2_54.TabIndex = 330
        Me._Label2_54.Text = "Over volts trip"
        Me._Label2_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OVSet_Label_2
        '
        Me.Gen_OVSet_Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_Label_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OVSet_Label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OVSet_Label_2.Location = New System.Drawing.Point(31, 18)
        Me.Gen_OVSet_Label_2.Name = "Gen_OVSet_Label_2"
        Me.Gen_OVSet_Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_Label_2.Size = New System.Drawing.Size(90, 15)
        Me.Gen_OVSet_Label_2.TabIndex = 329
        Me.Gen_OVSet_Label_2.Text = "50"
        Me.Gen_OVSet_Label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Gen_OVSet_1)
        Me.GroupBox7.Controls.Add(Me.Gen_OVSet_0)
        Me.GroupBox7.Controls.Add(Me.hide_Check_3)
        Me.GroupBox7.Controls.Add(Me._Label2_52)
        Me.GroupBox7.Controls.Add(Me._Label2_53)
        Me.GroupBox7.Controls.Add(Me.Gen_OVSet_Label_0)
        Me.GroupBox7.Controls.Add(Me.Gen_OVSet_Label_1)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(333, 85)
        Me.GroupBox7.TabIndex = 319
        Me.GroupBox7.TabStop = False
        '
        'Gen_OVSet_1
        '
        Me.Gen_OVSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_1.LargeChange = 1
        Me.Gen_OVSet_1.Location = New System.Drawing.Point(184, 36)
        Me.Gen_OVSet_1.Maximum = 1300
        Me.Gen_OVSet_1.Minimum = 50
        Me.Gen_OVSet_1.Name = "Gen_OVSet_1"
        Me.Gen_OVSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_1.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OVSet_1.TabIndex = 322
        Me.Gen_OVSet_1.TabStop = True
        Me.Gen_OVSet_1.Value = 55
        '
        'Gen_OVSet_0
        '
        Me.Gen_OVSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_0.LargeChange = 1
        Me.Gen_OVSet_0.Location = New System.Drawing.Point(28, 36)
        Me.Gen_OVSet_0.Maximum = 1300
        Me.Gen_OVSet_0.Minimum = 50
        Me.Gen_OVSet_0.Name = "Gen_OVSet_0"
        Me.Gen_OVSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_0.Size = New System.Drawing.Size(113, 17)
        Me.Gen_OVSet_0.TabIndex = 321
        Me.Gen_OVSet_0.TabStop = True
        Me.Gen_OVSet_0.Value = 54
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
        Me.hide_Check_3.TabIndex = 320
        Me.hide_Check_3.Text = "Pre-alarm"
        Me.hide_Check_3.UseVisualStyleBackColor = False
        '
        '_Label2_52
        '
        Me._Label2_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_52.Location = New System.Drawing.Point(36, 60)
        Me._Label2_52.Name = "_Label2_52"
        Me._Label2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_52.Size = New System.Drawing.Size(97, 17)
        Me._Label2_52.TabIndex = 326
        Me._Label2_52.Text = "Pre alarm return"
        Me._Label2_52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_53
        '
        Me._Label2_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_53.Location = New System.Drawing.Point(200, 60)
        Me._Label2_53.Name = "_Label2_53"
        Me._Label2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_53.Size = New System.Drawing.Size(89, 17)
        Me._Label2_53.TabIndex = 325
        Me._Label2_53.Text = "Pre-alarm trip"
        Me._Label2_53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OVSet_Label_0
        '
        Me.Gen_OVSet_Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_Label_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OVSet_Label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OVSet_Label_0.Location = New System.Drawing.Point(39, 18)
        Me.Gen_OVSet_Label_0.Name = "Gen_OVSet_Label_0"
        Me.Gen_OVSet_Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_Label_0.Size = New System.Drawing.Size(90, 15)
        Me.Gen_OVSet_Label_0.TabIndex = 324
        Me.Gen_OVSet_Label_0.Text = "50"
        Me.Gen_OVSet_Label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OVSet_Label_1
        '
        Me.Gen_OVSet_Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OVSet_Label_1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_OVSet_Label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OVSet_Label_1.Location = New System.Drawing.Point(196, 16)
        Me.Gen_OVSet_Label_1.Name = "Gen_OVSet_Label_1"
        Me.Gen_OVSet_Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OVSet_Label_1.Size = New System.Drawing.Size(90, 15)
        Me.Gen_OVSet_Label_1.TabIndex = 323
        Me.Gen_OVSet_Label_1.Text = "50"
        Me.Gen_OVSet_Label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me._Label2_51)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(545, 137)
        Me.GroupBox1.TabIndex = 335
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Generator under voltage settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Gen_UVSet_2)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Gen_UVSet_Label_2)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(368, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(153, 81)
        Me.GroupBox4.TabIndex = 342
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Loading voltage"
        '
        'Gen_UVSet_2
        '
        Me.Gen_UVSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_2.LargeChange = 1
        Me.Gen_UVSet_2.Location = New System.Drawing.Point(24, 40)
        Me.Gen_UVSet_2.Maximum = 1300
        Me.Gen_UVSet_2.Minimum = 50
        Me.Gen_UVSet_2.Name = "Gen_UVSet_2"
        Me.Gen_UVSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_2.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UVSet_2.TabIndex = 343
        Me.Gen_UVSet_2.TabStop = True
        Me.Gen_UVSet_2.Value = 52
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(38, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 345
        Me.Label3.Text = "Loading voltage"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UVSet_Label_2
        '
        Me.Gen_UVSet_Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_Label_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UVSet_Label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UVSet_Label_2.Location = New System.Drawing.Point(36, 22)
        Me.Gen_UVSet_Label_2.Name = "Gen_UVSet_Label_2"
        Me.Gen_UVSet_Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_Label_2.Size = New System.Drawing.Size(90, 15)
        Me.Gen_UVSet_Label_2.TabIndex = 344
        Me.Gen_UVSet_Label_2.Text = "50"
        Me.Gen_UVSet_Label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Gen_UVSet_1)
        Me.GroupBox3.Controls.Add(Me.hide_Check_2)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Gen_UVSet_Label_1)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(188, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(161, 81)
        Me.GroupBox3.TabIndex = 337
        Me.GroupBox3.TabStop = False
        '
        'Gen_UVSet_1
        '
        Me.Gen_UVSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_1.LargeChange = 1
        Me.Gen_UVSet_1.Location = New System.Drawing.Point(20, 40)
        Me.Gen_UVSet_1.Maximum = 1300
        Me.Gen_UVSet_1.Minimum = 50
        Me.Gen_UVSet_1.Name = "Gen_UVSet_1"
        Me.Gen_UVSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_1.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UVSet_1.TabIndex = 339
        Me.Gen_UVSet_1.TabStop = True
        Me.Gen_UVSet_1.Value = 51
        Me.Gen_UVSet_1.Visible = False
        '
        'hide_Check_2
        '
        Me.hide_Check_2.AutoSize = True
        Me.hide_Check_2.Checked = True
        Me.hide_Check_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_2.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_2.Location = New System.Drawing.Point(6, 0)
        Me.hide_Check_2.Name = "hide_Check_2"
        Me.hide_Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_2.Size = New System.Drawing.Size(84, 19)
        Me.hide_Check_2.TabIndex = 338
        Me.hide_Check_2.Text = " Pre-alarm"
        Me.hide_Check_2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(93, 17)
        Me.Label2.TabIndex = 341
        Me.Label2.Text = "Pre-alarm trip"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UVSet_Label_1
        '
        Me.Gen_UVSet_Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_Label_1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UVSet_Label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UVSet_Label_1.Location = New System.Drawing.Point(32, 22)
        Me.Gen_UVSet_Label_1.Name = "Gen_UVSet_Label_1"
        Me.Gen_UVSet_Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_Label_1.Size = New System.Drawing.Size(90, 15)
        Me.Gen_UVSet_Label_1.TabIndex = 340
        Me.Gen_UVSet_Label_1.Text = "50"
        Me.Gen_UVSet_Label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Gen_UVSet_0)
        Me.GroupBox2.Controls.Add(Me.hide_Check_1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Gen_UVSet_Label_0)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(24, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(153, 81)
        Me.GroupBox2.TabIndex = 332
        Me.GroupBox2.TabStop = False
        '
        'Gen_UVSet_0
        '
        Me.Gen_UVSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_0.LargeChange = 1
        Me.Gen_UVSet_0.Location = New System.Drawing.Point(20, 40)
        Me.Gen_UVSet_0.Maximum = 1300
        Me.Gen_UVSet_0.Minimum = 50
        Me.Gen_UVSet_0.Name = "Gen_UVSet_0"
        Me.Gen_UVSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_0.Size = New System.Drawing.Size(113, 17)
        Me.Gen_UVSet_0.TabIndex = 334
        Me.Gen_UVSet_0.TabStop = True
        Me.Gen_UVSet_0.Value = 50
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
        Me.hide_Check_1.TabIndex = 333
        Me.hide_Check_1.Text = "Shutdown"
        Me.hide_Check_1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(34, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(93, 17)
        Me.Label1.TabIndex = 336
        Me.Label1.Text = "Under volts trip"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_UVSet_Label_0
        '
        Me.Gen_UVSet_Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_UVSet_Label_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Gen_UVSet_Label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_UVSet_Label_0.Location = New System.Drawing.Point(33, 22)
        Me.Gen_UVSet_Label_0.Name = "Gen_UVSet_Label_0"
        Me.Gen_UVSet_Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_UVSet_Label_0.Size = New System.Drawing.Size(90, 15)
        Me.Gen_UVSet_Label_0.TabIndex = 335
        Me.Gen_UVSet_Label_0.Text = "50"
        Me.Gen_UVSet_Label_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_51
        '
        Me._Label2_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_51.Location = New System.Drawing.Point(116, 104)
        Me._Label2_51.Name = "_Label2_51"
        Me._Label2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_51.Size = New System.Drawing.Size(341, 29)
        Me._Label2_51.TabIndex = 346
        Me._Label2_51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_GENS_Volt_Alarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(579, 407)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GENS_Volt_Alarm"
        Me.Text = "Frm_GENS_Volt_Alarm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_OVSet_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label2_54 As System.Windows.Forms.Label
    Public WithEvents Gen_OVSet_Label_2 As System.Windows.Forms.Label
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_OVSet_1 As System.Windows.Forms.HScrollBar
    Public WithEvents Gen_OVSet_0 As System.Windows.Forms.HScrollBar
    Public WithEvents hide_Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Label2_52 As System.Windows.Forms.Label
    Public WithEvents _Label2_53 As System.Windows.Forms.Label
    Public WithEvents Gen_OVSet_Label_0 As System.Windows.Forms.Label
    Public WithEvents Gen_OVSet_Label_1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_UVSet_2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Gen_UVSet_Label_2 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_UVSet_1 As System.Windows.Forms.HScrollBar
    Public WithEvents hide_Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Gen_UVSet_Label_1 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_UVSet_0 As System.Windows.Forms.HScrollBar
    Public WithEvents hide_Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Gen_UVSet_Label_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Gen_VSet As System.Windows.Forms.HScrollBar
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Gen_VSet_Label As System.Windows.Forms.Label
End Class
