<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine_Speed
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents Frame2_52 As System.Windows.Forms.GroupBox
	Public WithEvents LossSpeed_Combo As System.Windows.Forms.ComboBox
	Public WithEvents Label2_117 As System.Windows.Forms.Label
	Public WithEvents Frame2_104 As System.Windows.Forms.GroupBox
	Public WithEvents _Frame2_106 As System.Windows.Forms.GroupBox
	Public WithEvents hide_Check_21 As System.Windows.Forms.CheckBox
	Public WithEvents SpeedSet_3 As System.Windows.Forms.HScrollBar
	Public WithEvents SpeedSet_4 As System.Windows.Forms.HScrollBar
	Public WithEvents Label2_120 As System.Windows.Forms.Label
	Public WithEvents Label2_119 As System.Windows.Forms.Label
	Public WithEvents Frame2_105 As System.Windows.Forms.GroupBox
	Public WithEvents SpeedSet_5 As System.Windows.Forms.HScrollBar
	Public WithEvents SpeedSet_label_5 As System.Windows.Forms.Label
	Public WithEvents Label2_118 As System.Windows.Forms.Label
	Public WithEvents Frame2_1 As System.Windows.Forms.GroupBox
	Public WithEvents _Frame2_103 As System.Windows.Forms.GroupBox
	Public WithEvents hide_Check_19 As System.Windows.Forms.CheckBox
	Public WithEvents SpeedSet_0 As System.Windows.Forms.HScrollBar
	Public WithEvents SpeedSet_label_0 As System.Windows.Forms.Label
	Public WithEvents Label2_116 As System.Windows.Forms.Label
	Public WithEvents _Frame2_56 As System.Windows.Forms.GroupBox
	Public WithEvents SpeedSet_2 As System.Windows.Forms.HScrollBar
	Public WithEvents hide_Check_20 As System.Windows.Forms.CheckBox
	Public WithEvents SpeedSet_1 As System.Windows.Forms.HScrollBar
	Public WithEvents SpeedSet_label_2 As System.Windows.Forms.Label
	Public WithEvents Label2_72 As System.Windows.Forms.Label
	Public WithEvents SpeedSet_label_1 As System.Windows.Forms.Label
	Public WithEvents Label2_109 As System.Windows.Forms.Label
	Public WithEvents Frame2_43 As System.Windows.Forms.GroupBox
	Public WithEvents Label2_73 As System.Windows.Forms.Label
	Public WithEvents Label2_74 As System.Windows.Forms.Label
	Public WithEvents Label2_75 As System.Windows.Forms.Label
	Public WithEvents _Label2_76 As System.Windows.Forms.Label
	Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents SpeedSet_label_4 As System.Windows.Forms.Label
    Public WithEvents SpeedSet_label_3 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Frame2_52 = New System.Windows.Forms.GroupBox()
        Me.LossSpeed_Combo = New System.Windows.Forms.ComboBox()
        Me.Label2_117 = New System.Windows.Forms.Label()
        Me.Frame2_104 = New System.Windows.Forms.GroupBox()
        Me._Frame2_106 = New System.Windows.Forms.GroupBox()
        Me.hide_Check_21 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SpeedSet_label_4 = New System.Windows.Forms.Label()
        Me.SpeedSet_label_3 = New System.Windows.Forms.Label()
        Me.SpeedSet_3 = New System.Windows.Forms.HScrollBar()
        Me.SpeedSet_4 = New System.Windows.Forms.HScrollBar()
        Me.Label2_120 = New System.Windows.Forms.Label()
        Me.Label2_119 = New System.Windows.Forms.Label()
        Me.Frame2_105 = New System.Windows.Forms.GroupBox()
        Me.SpeedSet_5 = New System.Windows.Forms.HScrollBar()
        Me.SpeedSet_label_5 = New System.Windows.Forms.Label()
        Me.Label2_118 = New System.Windows.Forms.Label()
        Me.Frame2_1 = New System.Windows.Forms.GroupBox()
        Me._Frame2_103 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SpeedSet_0 = New System.Windows.Forms.HScrollBar()
        Me.SpeedSet_label_0 = New System.Windows.Forms.Label()
        Me.Label2_116 = New System.Windows.Forms.Label()
        Me.hide_Check_19 = New System.Windows.Forms.CheckBox()
        Me._Frame2_56 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SpeedSet_2 = New System.Windows.Forms.HScrollBar()
        Me.SpeedSet_1 = New System.Windows.Forms.HScrollBar()
        Me.SpeedSet_label_2 = New System.Windows.Forms.Label()
        Me.Label2_72 = New System.Windows.Forms.Label()
        Me.SpeedSet_label_1 = New System.Windows.Forms.Label()
        Me.Label2_109 = New System.Windows.Forms.Label()
        Me.hide_Check_20 = New System.Windows.Forms.CheckBox()
        Me.Frame2_43 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2_73 = New System.Windows.Forms.Label()
        Me.Label2_74 = New System.Windows.Forms.Label()
        Me.Label2_75 = New System.Windows.Forms.Label()
        Me._Label2_76 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Frame2_52.SuspendLayout()
        Me.Frame2_104.SuspendLayout()
        Me._Frame2_106.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Frame2_105.SuspendLayout()
        Me.Frame2_1.SuspendLayout()
        Me._Frame2_103.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me._Frame2_56.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Frame2_43.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Frame2_52)
        Me.Panel1.Controls.Add(Me.Frame2_104)
        Me.Panel1.Controls.Add(Me.Frame2_1)
        Me.Panel1.Controls.Add(Me.Frame2_43)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(555, 343)
        Me.Panel1.TabIndex = 0
        Me.Frame2_52.Controls.Add(Me.LossSpeed_Combo)
        Me.Frame2_52.Controls.Add(Me.Label2_117)
        Me.Frame2_52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_52.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_52.Location = New System.Drawing.Point(3, 265)
        Me.Frame2_52.Name = "Frame2_52"
        Me.Frame2_52.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_52.Size = New System.Drawing.Size(317, 75)
        Me.Frame2_52.TabIndex = 617
        Me.Frame2_52.TabStop = False
        Me.Frame2_52.Text = "Magnetic pickup alarms"
        Me.LossSpeed_Combo.BackColor = System.Drawing.SystemColors.Window
        Me.LossSpeed_Combo.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossSpeed_Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LossSpeed_Combo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LossSpeed_Combo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LossSpeed_Combo.Location = New System.Drawing.Point(174, 32)
        Me.LossSpeed_Combo.Name = "LossSpeed_Combo"
        Me.LossSpeed_Combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossSpeed_Combo.Size = New System.Drawing.Size(129, 20)
        Me.LossSpeed_Combo.TabIndex = 615
        Me.Label2_117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_117.Location = New System.Drawing.Point(14, 33)
        Me.Label2_117.Name = "Label2_117"
        Me.Label2_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_117.Size = New System.Drawing.Size(123, 17)
        Me.Label2_117.TabIndex = 614
        Me.Label2_117.Text = "Loss of speed signal"
        Me.Frame2_104.Controls.Add(Me._Frame2_106)
        Me.Frame2_104.Controls.Add(Me.Frame2_105)
        Me.Frame2_104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_104.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_104.Location = New System.Drawing.Point(3, 137)
        Me.Frame2_104.Name = "Frame2_104"
        Me.Frame2_104.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_104.Size = New System.Drawing.Size(545, 119)
        Me.Frame2_104.TabIndex = 616
        Me.Frame2_104.TabStop = False
        Me.Frame2_104.Text = "Engine over speed settings"
        Me._Frame2_106.Controls.Add(Me.hide_Check_21)
        Me._Frame2_106.Controls.Add(Me.Panel4)
        Me._Frame2_106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_106.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_106.Location = New System.Drawing.Point(16, 20)
        Me._Frame2_106.Name = "_Frame2_106"
        Me._Frame2_106.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_106.Size = New System.Drawing.Size(301, 89)
        Me._Frame2_106.TabIndex = 602
        Me._Frame2_106.TabStop = False
        Me.hide_Check_21.AutoSize = True
        Me.hide_Check_21.Checked = True
        Me.hide_Check_21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_21.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_21.Location = New System.Drawing.Point(6, 0)
        Me.hide_Check_21.Name = "hide_Check_21"
        Me.hide_Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_21.Size = New System.Drawing.Size(146, 19)
        Me.hide_Check_21.TabIndex = 605
        Me.hide_Check_21.Text = "Over speed pre-alarm"
        Me.hide_Check_21.UseVisualStyleBackColor = False
        Me.Panel4.Controls.Add(Me.SpeedSet_label_4)
        Me.Panel4.Controls.Add(Me.SpeedSet_label_3)
        Me.Panel4.Controls.Add(Me.SpeedSet_3)
        Me.Panel4.Controls.Add(Me.SpeedSet_4)
        Me.Panel4.Controls.Add(Me.Label2_120)
        Me.Panel4.Controls.Add(Me.Label2_119)
        Me.Panel4.Location = New System.Drawing.Point(3, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(295, 68)
        Me.Panel4.TabIndex = 610
        Me.SpeedSet_label_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_4.Location = New System.Drawing.Point(195, 0)
        Me.SpeedSet_label_4.Name = "SpeedSet_label_4"
        Me.SpeedSet_label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_4.Size = New System.Drawing.Size(59, 17)
        Me.SpeedSet_label_4.TabIndex = 611
        Me.SpeedSet_label_4.Text = "4"
        Me.SpeedSet_label_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SpeedSet_label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_3.Location = New System.Drawing.Point(50, 0)
        Me.SpeedSet_label_3.Name = "SpeedSet_label_3"
        Me.SpeedSet_label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_3.Size = New System.Drawing.Size(65, 17)
        Me.SpeedSet_label_3.TabIndex = 610
        Me.SpeedSet_label_3.Text = "3"
        Me.SpeedSet_label_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SpeedSet_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_3.LargeChange = 1
        Me.SpeedSet_3.Location = New System.Drawing.Point(21, 19)
        Me.SpeedSet_3.Maximum = 5998
        Me.SpeedSet_3.Name = "SpeedSet_3"
        Me.SpeedSet_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_3.Size = New System.Drawing.Size(113, 17)
        Me.SpeedSet_3.TabIndex = 604
        Me.SpeedSet_3.TabStop = True
        Me.SpeedSet_3.Value = 3
        Me.SpeedSet_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_4.LargeChange = 1
        Me.SpeedSet_4.Location = New System.Drawing.Point(155, 19)
        Me.SpeedSet_4.Maximum = 5999
        Me.SpeedSet_4.Minimum = 1
        Me.SpeedSet_4.Name = "SpeedSet_4"
        Me.SpeedSet_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_4.Size = New System.Drawing.Size(129, 17)
        Me.SpeedSet_4.TabIndex = 603
        Me.SpeedSet_4.TabStop = True
        Me.SpeedSet_4.Value = 4
        Me.Label2_120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_120.Location = New System.Drawing.Point(185, 45)
        Me.Label2_120.Name = "Label2_120"
        Me.Label2_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_120.Size = New System.Drawing.Size(89, 17)
        Me.Label2_120.TabIndex = 607
        Me.Label2_120.Text = "Pre-alarm trip"
        Me.Label2_120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_119.Location = New System.Drawing.Point(33, 43)
        Me.Label2_119.Name = "Label2_119"
        Me.Label2_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_119.Size = New System.Drawing.Size(97, 17)
        Me.Label2_119.TabIndex = 606
        Me.Label2_119.Text = "Pre alarm return"
        Me.Label2_119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Frame2_105.Controls.Add(Me.SpeedSet_5)
        Me.Frame2_105.Controls.Add(Me.SpeedSet_label_5)
        Me.Frame2_105.Controls.Add(Me.Label2_118)
        Me.Frame2_105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_105.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_105.Location = New System.Drawing.Point(332, 20)
        Me.Frame2_105.Name = "Frame2_105"
        Me.Frame2_105.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_105.Size = New System.Drawing.Size(195, 89)
        Me.Frame2_105.TabIndex = 598
        Me.Frame2_105.TabStop = False
        Me.Frame2_105.Text = "Over speed shutdown"
        Me.SpeedSet_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_5.LargeChange = 1
        Me.SpeedSet_5.Location = New System.Drawing.Point(20, 36)
        Me.SpeedSet_5.Maximum = 6000
        Me.SpeedSet_5.Minimum = 2
        Me.SpeedSet_5.Name = "SpeedSet_5"
        Me.SpeedSet_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_5.Size = New System.Drawing.Size(137, 17)
        Me.SpeedSet_5.TabIndex = 599
        Me.SpeedSet_5.TabStop = True
        Me.SpeedSet_5.Value = 5
        Me.SpeedSet_label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_5.Location = New System.Drawing.Point(54, 18)
        Me.SpeedSet_label_5.Name = "SpeedSet_label_5"
        Me.SpeedSet_label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_5.Size = New System.Drawing.Size(69, 17)
        Me.SpeedSet_label_5.TabIndex = 601
        Me.SpeedSet_label_5.Text = "5"
        Me.SpeedSet_label_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_118.Location = New System.Drawing.Point(38, 60)
        Me.Label2_118.Name = "Label2_118"
        Me.Label2_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_118.Size = New System.Drawing.Size(102, 17)
        Me.Label2_118.TabIndex = 600
        Me.Label2_118.Text = "Over speed trip"
        Me.Label2_118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Frame2_1.Controls.Add(Me._Frame2_103)
        Me.Frame2_1.Controls.Add(Me._Frame2_56)
        Me.Frame2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_1.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_1.Location = New System.Drawing.Point(3, 3)
        Me.Frame2_1.Name = "Frame2_1"
        Me.Frame2_1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_1.Size = New System.Drawing.Size(545, 128)
        Me.Frame2_1.TabIndex = 615
        Me.Frame2_1.TabStop = False
        Me.Frame2_1.Text = "Engine under speed settings"
        Me._Frame2_103.Controls.Add(Me.Panel2)
        Me._Frame2_103.Controls.Add(Me.hide_Check_19)
        Me._Frame2_103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_103.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_103.Location = New System.Drawing.Point(16, 25)
        Me._Frame2_103.Name = "_Frame2_103"
        Me._Frame2_103.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_103.Size = New System.Drawing.Size(175, 91)
        Me._Frame2_103.TabIndex = 592
        Me._Frame2_103.TabStop = False
        Me.Panel2.Controls.Add(Me.SpeedSet_0)
        Me.Panel2.Controls.Add(Me.SpeedSet_label_0)
        Me.Panel2.Controls.Add(Me.Label2_116)
        Me.Panel2.Location = New System.Drawing.Point(9, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(165, 72)
        Me.Panel2.TabIndex = 597
        Me.SpeedSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_0.LargeChange = 1
        Me.SpeedSet_0.Location = New System.Drawing.Point(9, 24)
        Me.SpeedSet_0.Maximum = 5998
        Me.SpeedSet_0.Name = "SpeedSet_0"
        Me.SpeedSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_0.Size = New System.Drawing.Size(127, 17)
        Me.SpeedSet_0.TabIndex = 593
        Me.SpeedSet_0.TabStop = True
        Me.SpeedSet_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_0.Location = New System.Drawing.Point(45, 4)
        Me.SpeedSet_label_0.Name = "SpeedSet_label_0"
        Me.SpeedSet_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_0.Size = New System.Drawing.Size(64, 13)
        Me.SpeedSet_label_0.TabIndex = 596
        Me.SpeedSet_label_0.Text = "0"
        Me.SpeedSet_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_116.Location = New System.Drawing.Point(25, 46)
        Me.Label2_116.Name = "Label2_116"
        Me.Label2_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_116.Size = New System.Drawing.Size(93, 17)
        Me.Label2_116.TabIndex = 595
        Me.Label2_116.Text = "Trip"
        Me.Label2_116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.hide_Check_19.AutoSize = True
        Me.hide_Check_19.Checked = True
        Me.hide_Check_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_19.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_19.Location = New System.Drawing.Point(4, 0)
        Me.hide_Check_19.Name = "hide_Check_19"
        Me.hide_Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_19.Size = New System.Drawing.Size(155, 19)
        Me.hide_Check_19.TabIndex = 594
        Me.hide_Check_19.Text = "Under speed shutdown"
        Me.hide_Check_19.UseVisualStyleBackColor = False
        Me._Frame2_56.Controls.Add(Me.Panel3)
        Me._Frame2_56.Controls.Add(Me.hide_Check_20)
        Me._Frame2_56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_56.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_56.Location = New System.Drawing.Point(206, 25)
        Me._Frame2_56.Name = "_Frame2_56"
        Me._Frame2_56.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_56.Size = New System.Drawing.Size(321, 91)
        Me._Frame2_56.TabIndex = 587
        Me._Frame2_56.TabStop = False
        Me.Panel3.Controls.Add(Me.SpeedSet_2)
        Me.Panel3.Controls.Add(Me.SpeedSet_1)
        Me.Panel3.Controls.Add(Me.SpeedSet_label_2)
        Me.Panel3.Controls.Add(Me.Label2_72)
        Me.Panel3.Controls.Add(Me.SpeedSet_label_1)
        Me.Panel3.Controls.Add(Me.Label2_109)
        Me.Panel3.Location = New System.Drawing.Point(10, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(308, 69)
        Me.Panel3.TabIndex = 613
        Me.SpeedSet_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_2.LargeChange = 1
        Me.SpeedSet_2.Location = New System.Drawing.Point(154, 20)
        Me.SpeedSet_2.Maximum = 6000
        Me.SpeedSet_2.Minimum = 2
        Me.SpeedSet_2.Name = "SpeedSet_2"
        Me.SpeedSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_2.Size = New System.Drawing.Size(139, 17)
        Me.SpeedSet_2.TabIndex = 610
        Me.SpeedSet_2.TabStop = True
        Me.SpeedSet_2.Value = 2
        Me.SpeedSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_1.LargeChange = 1
        Me.SpeedSet_1.Location = New System.Drawing.Point(4, 20)
        Me.SpeedSet_1.Maximum = 5999
        Me.SpeedSet_1.Minimum = 1
        Me.SpeedSet_1.Name = "SpeedSet_1"
        Me.SpeedSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_1.Size = New System.Drawing.Size(135, 17)
        Me.SpeedSet_1.TabIndex = 588
        Me.SpeedSet_1.TabStop = True
        Me.SpeedSet_1.Value = 1
        Me.SpeedSet_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_2.Location = New System.Drawing.Point(191, 4)
        Me.SpeedSet_label_2.Name = "SpeedSet_label_2"
        Me.SpeedSet_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_2.Size = New System.Drawing.Size(65, 13)
        Me.SpeedSet_label_2.TabIndex = 612
        Me.SpeedSet_label_2.Text = "2"
        Me.SpeedSet_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_72.Location = New System.Drawing.Point(182, 44)
        Me.Label2_72.Name = "Label2_72"
        Me.Label2_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_72.Size = New System.Drawing.Size(97, 17)
        Me.Label2_72.TabIndex = 611
        Me.Label2_72.Text = "Pre-alarm return"
        Me.Label2_72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SpeedSet_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpeedSet_label_1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SpeedSet_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpeedSet_label_1.Location = New System.Drawing.Point(37, 2)
        Me.SpeedSet_label_1.Name = "SpeedSet_label_1"
        Me.SpeedSet_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpeedSet_label_1.Size = New System.Drawing.Size(71, 13)
        Me.SpeedSet_label_1.TabIndex = 591
        Me.SpeedSet_label_1.Text = "1"
        Me.SpeedSet_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2_109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_109.Location = New System.Drawing.Point(28, 44)
        Me.Label2_109.Name = "Label2_109"
        Me.Label2_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_109.Size = New System.Drawing.Size(93, 17)
        Me.Label2_109.TabIndex = 590
        Me.Label2_109.Text = "Pre-alarm trip"
        Me.Label2_109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.hide_Check_20.AutoSize = True
        Me.hide_Check_20.Checked = True
        Me.hide_Check_20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_20.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_20.Location = New System.Drawing.Point(8, 0)
        Me.hide_Check_20.Name = "hide_Check_20"
        Me.hide_Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_20.Size = New System.Drawing.Size(155, 19)
        Me.hide_Check_20.TabIndex = 589
        Me.hide_Check_20.Text = "Under speed pre-alarm"
        Me.hide_Check_20.UseVisualStyleBackColor = False
        Me.Frame2_43.Controls.Add(Me.NumericUpDown1)
        Me.Frame2_43.Controls.Add(Me.Label2_73)
        Me.Frame2_43.Controls.Add(Me.Label2_74)
        Me.Frame2_43.Controls.Add(Me.Label2_75)
        Me.Frame2_43.Controls.Add(Me._Label2_76)
        Me.Frame2_43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_43.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_43.Location = New System.Drawing.Point(335, 267)
        Me.Frame2_43.Name = "Frame2_43"
        Me.Frame2_43.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_43.Size = New System.Drawing.Size(217, 73)
        Me.Frame2_43.TabIndex = 614
        Me.Frame2_43.TabStop = False
        Me.Frame2_43.Text = "Overshoot"
        Me.NumericUpDown1.Location = New System.Drawing.Point(136, 30)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDown1.TabIndex = 258
        Me.Label2_73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_73.Location = New System.Drawing.Point(12, 20)
        Me.Label2_73.Name = "Label2_73"
        Me.Label2_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_73.Size = New System.Drawing.Size(81, 13)
        Me.Label2_73.TabIndex = 257
        Me.Label2_73.Text = "Overspeed"
        Me.Label2_74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_74.Location = New System.Drawing.Point(12, 36)
        Me.Label2_74.Name = "Label2_74"
        Me.Label2_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_74.Size = New System.Drawing.Size(101, 17)
        Me.Label2_74.TabIndex = 256
        Me.Label2_74.Text = "overshoot during"
        Me.Label2_75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_75.Location = New System.Drawing.Point(12, 52)
        Me.Label2_75.Name = "Label2_75"
        Me.Label2_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_75.Size = New System.Drawing.Size(97, 13)
        Me.Label2_75.TabIndex = 255
        Me.Label2_75.Text = "overshoot timer"
        Me._Label2_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_76.Location = New System.Drawing.Point(196, 32)
        Me._Label2_76.Name = "_Label2_76"
        Me._Label2_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_76.Size = New System.Drawing.Size(17, 21)
        Me._Label2_76.TabIndex = 254
        Me._Label2_76.Text = "%"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 365)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Engine_Speed"
        Me.Text = "Frm_Engine_Speed"
        Me.Panel1.ResumeLayout(False)
        Me.Frame2_52.ResumeLayout(False)
        Me.Frame2_104.ResumeLayout(False)
        Me._Frame2_106.ResumeLayout(False)
        Me._Frame2_106.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Frame2_105.ResumeLayout(False)
        Me.Frame2_1.ResumeLayout(False)
        Me._Frame2_103.ResumeLayout(False)
        Me._Frame2_103.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me._Frame2_56.ResumeLayout(False)
        Me._Frame2_56.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Frame2_43.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
