<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GENS_Current
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Frame2_39 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Hsc_Gen_FullLoad = New System.Windows.Forms.HScrollBar
        Me.Hsc_CT_Prinary = New System.Windows.Forms.HScrollBar
        Me.Label2_62 = New System.Windows.Forms.Label
        Me.Label2_63 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me._Frame2_40 = New System.Windows.Forms.GroupBox
        Me.hide_Check_16 = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.OICurrent_Trip = New System.Windows.Forms.HScrollBar
        Me.OICurrent_Trip_Label = New System.Windows.Forms.Label
        Me.Label2_66 = New System.Windows.Forms.Label
        Me.Label2_67 = New System.Windows.Forms.Label
        Me.Label2_68 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Frame2_39.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me._Frame2_40.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.Frame2_39)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me._Frame2_40)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(532, 451)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel6)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(3, 382)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(260, 66)
        Me.GroupBox4.TabIndex = 285
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.HScrollBar5)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Location = New System.Drawing.Point(7, 15)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(248, 50)
        Me.Panel6.TabIndex = 279
        '
        'HScrollBar5
        '
        Me.HScrollBar5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(13, 16)
        Me.HScrollBar5.Maximum = 50
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar5.Size = New System.Drawing.Size(228, 17)
        Me.HScrollBar5.TabIndex = 271
        Me.HScrollBar5.TabStop = True
        '
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(58, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(131, 15)
        Me.Label15.TabIndex = 278
        Me.Label15.Text = "Label40"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(11, 0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(101, 19)
        Me.CheckBox4.TabIndex = 274
        Me.CheckBox4.Text = "Droop enable"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'Frame2_39
        '
        Me.Frame2_39.Controls.Add(Me.HScrollBar1)
        Me.Frame2_39.Controls.Add(Me.Label1)
        Me.Frame2_39.Controls.Add(Me.Label2)
        Me.Frame2_39.Controls.Add(Me.Hsc_Gen_FullLoad)
        Me.Frame2_39.Controls.Add(Me.Hsc_CT_Prinary)
        Me.Frame2_39.Controls.Add(Me.Label2_62)
        Me.Frame2_39.Controls.Add(Me.Label2_63)
        Me.Frame2_39.Controls.Add(Me.Label2_0)
        Me.Frame2_39.Controls.Add(Me.Label2_1)
        Me.Frame2_39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_39.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_39.Location = New System.Drawing.Point(3, 3)
        Me.Frame2_39.Name = "Frame2_39"
        Me.Frame2_39.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_39.Size = New System.Drawing.Size(481, 119)
        Me.Frame2_39.TabIndex = 281
        Me.Frame2_39.TabStop = False
        Me.Frame2_39.Text = "Generator current"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(203, 82)
        Me.HScrollBar1.Maximum = 6000
        Me.HScrollBar1.Minimum = 5
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(168, 19)
        Me.HScrollBar1.TabIndex = 292
        Me.HScrollBar1.Value = 5
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(180, 21)
        Me.Label1.TabIndex = 291
        Me.Label1.Text = "CT prinary (earth ault)"
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(400, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 21)
        Me.Label2.TabIndex = 290
        Me.Label2.Text = "A"
        '
        'Hsc_Gen_FullLoad
        '
        Me.Hsc_Gen_FullLoad.LargeChange = 1
        Me.Hsc_Gen_FullLoad.Location = New System.Drawing.Point(203, 54)
        Me.Hsc_Gen_FullLoad.Maximum = 6000
        Me.Hsc_Gen_FullLoad.Minimum = 5
        Me.Hsc_Gen_FullLoad.Name = "Hsc_Gen_FullLoad"
        Me.Hsc_Gen_FullLoad.Size = New System.Drawing.Size(168, 17)
        Me.Hsc_Gen_FullLoad.TabIndex = 289
        Me.Hsc_Gen_FullLoad.Value = 5
        '
        'Hsc_CT_Prinary
        '
        Me.Hsc_CT_Prinary.LargeChange = 1
        Me.Hsc_CT_Prinary.Location = New System.Drawing.Point(203, 26)
        Me.Hsc_CT_Prinary.Maximum = 6000
        Me.Hsc_CT_Prinary.Minimum = 5
        Me.Hsc_CT_Prinary.Name = "Hsc_CT_Prinary"
        Me.Hsc_CT_Prinary.Size = New System.Drawing.Size(168, 19)
        Me.Hsc_CT_Prinary.TabIndex = 288
        Me.Hsc_CT_Prinary.Value = 5
        '
        'Label2_62
        '
        Me.Label2_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_62.Location = New System.Drawing.Point(16, 26)
        Me.Label2_62.Name = "Label2_62"
        Me.Label2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_62.Size = New System.Drawing.Size(180, 21)
        Me.Label2_62.TabIndex = 287
        Me.Label2_62.Text = "CT prinary current /5"
        '
        'Label2_63
        '
        Me.Label2_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_63.Location = New System.Drawing.Point(16, 52)
        Me.Label2_63.Name = "Label2_63"
        Me.Label2_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_63.Size = New System.Drawing.Size(180, 17)
        Me.Label2_63.TabIndex = 286
        Me.Label2_63.Text = "Generator full load rating"
        '
        'Label2_0
        '
        Me.Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2_0.Location = New System.Drawing.Point(400, 24)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(62, 21)
        Me.Label2_0.TabIndex = 285
        Me.Label2_0.Text = "A"
        '
        'Label2_1
        '
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2_1.Location = New System.Drawing.Point(400, 52)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(62, 19)
        Me.Label2_1.TabIndex = 284
        Me.Label2_1.Text = "A"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(269, 255)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(260, 121)
        Me.GroupBox3.TabIndex = 284
        Me.GroupBox3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.NumericUpDown4)
        Me.Panel4.Controls.Add(Me.HScrollBar4)
        Me.Panel4.Controls.Add(Me.ComboBox3)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(5, 15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(252, 103)
        Me.Panel4.TabIndex = 280
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Location = New System.Drawing.Point(19, 71)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {2000, 0, 0, 65536})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(81, 21)
        Me.NumericUpDown4.TabIndex = 279
        Me.NumericUpDown4.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(15, 16)
        Me.HScrollBar4.Minimum = 1
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar4.Size = New System.Drawing.Size(228, 17)
        Me.HScrollBar4.TabIndex = 271
        Me.HScrollBar4.TabStop = True
        Me.HScrollBar4.Value = 50
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox3.Location = New System.Drawing.Point(121, 69)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox3.Size = New System.Drawing.Size(122, 23)
        Me.ComboBox3.TabIndex = 270
        '
        'Label11
        '
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(60, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(131, 15)
        Me.Label11.TabIndex = 278
        Me.Label11.Text = "Label40"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(104, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 277
        Me.Label12.Text = "Trip"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(97, 13)
        Me.Label13.TabIndex = 276
        Me.Label13.Text = "Time multiplier"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(155, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 275
        Me.Label14.Text = "Action"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(81, 19)
        Me.CheckBox3.TabIndex = 274
        Me.CheckBox3.Text = "Earth fault"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 255)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(260, 121)
        Me.GroupBox2.TabIndex = 283
        Me.GroupBox2.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(90, 19)
        Me.CheckBox2.TabIndex = 274
        Me.CheckBox2.Text = "Short circuit"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.NumericUpDown3)
        Me.Panel5.Controls.Add(Me.HScrollBar3)
        Me.Panel5.Controls.Add(Me.ComboBox2)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Location = New System.Drawing.Point(6, 15)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(250, 102)
        Me.Panel5.TabIndex = 280
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(62, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(131, 15)
        Me.Label7.TabIndex = 280
        Me.Label7.Text = "Label40"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(16, 69)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {8200, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown3.TabIndex = 279
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(14, 14)
        Me.HScrollBar3.Maximum = 300
        Me.HScrollBar3.Minimum = 50
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar3.Size = New System.Drawing.Size(228, 17)
        Me.HScrollBar3.TabIndex = 271
        Me.HScrollBar3.TabStop = True
        Me.HScrollBar3.Value = 50
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox2.Location = New System.Drawing.Point(120, 67)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(122, 23)
        Me.ComboBox2.TabIndex = 270
        '
        'Label8
        '
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(103, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 277
        Me.Label8.Text = "Trip"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(11, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 276
        Me.Label9.Text = "Time multiplier"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(154, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 275
        Me.Label10.Text = "Action"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(269, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(260, 121)
        Me.GroupBox1.TabIndex = 282
        Me.GroupBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.HScrollBar2)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(7, 17)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(250, 101)
        Me.Panel3.TabIndex = 279
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(11, 15)
        Me.HScrollBar2.Minimum = 1
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar2.Size = New System.Drawing.Size(228, 17)
        Me.HScrollBar2.TabIndex = 271
        Me.HScrollBar2.TabStop = True
        Me.HScrollBar2.Value = 50
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(117, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(122, 23)
        Me.ComboBox1.TabIndex = 270
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(56, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(131, 15)
        Me.Label3.TabIndex = 278
        Me.Label3.Text = "Label40"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(100, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 277
        Me.Label4.Text = "Trip"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(151, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 275
        Me.Label6.Text = "Action"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox1.TabIndex = 274
        Me.CheckBox1.Text = "Negative phase sequence"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        '_Frame2_40
        '
        Me._Frame2_40.Controls.Add(Me.hide_Check_16)
        Me._Frame2_40.Controls.Add(Me.Panel2)
        Me._Frame2_40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_40.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_40.Location = New System.Drawing.Point(3, 128)
        Me._Frame2_40.Name = "_Frame2_40"
        Me._Frame2_40.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_40.Size = New System.Drawing.Size(260, 121)
        Me._Frame2_40.TabIndex = 280
        Me._Frame2_40.TabStop = False
        '
        'hide_Check_16
        '
        Me.hide_Check_16.AutoSize = True
        Me.hide_Check_16.Checked = True
        Me.hide_Check_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_16.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_16.Location = New System.Drawing.Point(10, 0)
        Me.hide_Check_16.Name = "hide_Check_16"
        Me.hide_Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_16.Size = New System.Drawing.Size(135, 19)
        Me.hide_Check_16.TabIndex = 274
        Me.hide_Check_16.Text = "Delayed overcurrent"
        Me.hide_Check_16.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.Panel2.Controls.Add(Me.OICurrent_Trip)
        Me.Panel2.Controls.Add(Me.OICurrent_Trip_Label)
        Me.Panel2.Controls.Add(Me.Label2_66)
        Me.Panel2.Controls.Add(Me.Label2_67)
        Me.Panel2.Controls.Add(Me.Label2_68)
        Me.Panel2.Location = New System.Drawing.Point(3, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(254, 102)
        Me.Panel2.TabIndex = 281
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox4.Location = New System.Drawing.Point(126, 70)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(122, 23)
        Me.ComboBox4.TabIndex = 287
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(22, 70)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown1.TabIndex = 286
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OICurrent_Trip
        '
        Me.OICurrent_Trip.Cursor = System.Windows.Forms.Cursors.Default
        Me.OICurrent_Trip.LargeChange = 1
        Me.OICurrent_Trip.Location = New System.Drawing.Point(20, 17)
        Me.OICurrent_Trip.Maximum = 120
        Me.OICurrent_Trip.Minimum = 50
        Me.OICurrent_Trip.Name = "OICurrent_Trip"
        Me.OICurrent_Trip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OICurrent_Trip.Size = New System.Drawing.Size(228, 17)
        Me.OICurrent_Trip.TabIndex = 281
        Me.OICurrent_Trip.TabStop = True
        Me.OICurrent_Trip.Value = 50
        '
        'OICurrent_Trip_Label
        '
        Me.OICurrent_Trip_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.OICurrent_Trip_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OICurrent_Trip_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OICurrent_Trip_Label.Location = New System.Drawing.Point(65, 2)
        Me.OICurrent_Trip_Label.Name = "OICurrent_Trip_Label"
        Me.OICurrent_Trip_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OICurrent_Trip_Label.Size = New System.Drawing.Size(131, 15)
        Me.OICurrent_Trip_Label.TabIndex = 285
        Me.OICurrent_Trip_Label.Text = "Label40"
        Me.OICurrent_Trip_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_66
        '
        Me.Label2_66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_66.Location = New System.Drawing.Point(109, 34)
        Me.Label2_66.Name = "Label2_66"
        Me.Label2_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_66.Size = New System.Drawing.Size(45, 13)
        Me.Label2_66.TabIndex = 284
        Me.Label2_66.Text = "Trip"
        Me.Label2_66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_67
        '
        Me.Label2_67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_67.Location = New System.Drawing.Point(17, 54)
        Me.Label2_67.Name = "Label2_67"
        Me.Label2_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_67.Size = New System.Drawing.Size(97, 13)
        Me.Label2_67.TabIndex = 283
        Me.Label2_67.Text = "Time multiplier"
        Me.Label2_67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_68
        '
        Me.Label2_68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_68.Location = New System.Drawing.Point(160, 47)
        Me.Label2_68.Name = "Label2_68"
        Me.Label2_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_68.Size = New System.Drawing.Size(57, 13)
        Me.Label2_68.TabIndex = 282
        Me.Label2_68.Text = "Action"
        Me.Label2_68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_GENS_Current
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 476)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GENS_Current"
        Me.Text = "Frm_GENS_Current"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Frame2_39.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me._Frame2_40.ResumeLayout(False)
        Me._Frame2_40.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _Frame2_40 As System.Windows.Forms.GroupBox
    Public WithEvents hide_Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents Frame2_39 As System.Windows.Forms.GroupBox
    Public WithEvents Label2_62 As System.Windows.Forms.Label
    Public WithEvents Label2_63 As System.Windows.Forms.Label
    Public WithEvents Label2_0 As System.Windows.Forms.Label
    Public WithEvents Label2_1 As System.Windows.Forms.Label
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Hsc_Gen_FullLoad As System.Windows.Forms.HScrollBar
    Friend WithEvents Hsc_CT_Prinary As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Public WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Public WithEvents OICurrent_Trip As System.Windows.Forms.HScrollBar
    Public WithEvents OICurrent_Trip_Label As System.Windows.Forms.Label
    Public WithEvents Label2_66 As System.Windows.Forms.Label
    Public WithEvents Label2_67 As System.Windows.Forms.Label
    Public WithEvents Label2_68 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents Label7 As System.Windows.Forms.Label
End Class
