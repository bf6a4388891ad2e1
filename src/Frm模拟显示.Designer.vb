<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm模拟显示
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.PBoxGensLED = New System.Windows.Forms.PictureBox
        Me.PBoxAtsLED = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PBoxLED4 = New System.Windows.Forms.PictureBox
        Me.PBoxLED3 = New System.Windows.Forms.PictureBox
        Me.PBoxLED2 = New System.Windows.Forms.PictureBox
        Me.LblLED4 = New System.Windows.Forms.Label
        Me.LblLED3 = New System.Windows.Forms.Label
        Me.LblLED2 = New System.Windows.Forms.Label
        Me.PBoxLED1 = New System.Windows.Forms.PictureBox
        Me.LblLED1 = New System.Windows.Forms.Label
        Me.LCD = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.PBoxAutoLED = New System.Windows.Forms.PictureBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.PBoxTestLED = New System.Windows.Forms.PictureBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.PBoxManuLED = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.PBoxStopLED = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PBoxGensLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxAtsLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PBoxLED4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLED3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxLED1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PBoxAutoLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxTestLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxManuLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxStopLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.LCD)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Location = New System.Drawing.Point(5, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(865, 477)
        Me.Panel1.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Controls.Add(Me.Button6)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.PBoxGensLED)
        Me.Panel8.Controls.Add(Me.PBoxAtsLED)
        Me.Panel8.Location = New System.Drawing.Point(110, 232)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(586, 105)
        Me.Panel8.TabIndex = 33
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(547, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(3, 18)
        Me.Label25.TabIndex = 37
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(547, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(3, 10)
        Me.Label27.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(30, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(3, 42)
        Me.Label28.TabIndex = 37
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(244, 87)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(305, 3)
        Me.Label30.TabIndex = 35
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(243, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(3, 18)
        Me.Label32.TabIndex = 35
        '
        'Button7
        '
        Me.Button7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackgroundImage = My.Resources.Resources.GENS
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Location = New System.Drawing.Point(526, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 47)
        Me.Button7.TabIndex = 7
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(214, 78)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(3, 18)
        Me.Label34.TabIndex = 34
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.LOAD
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Location = New System.Drawing.Point(10, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(47, 47)
        Me.Button6.TabIndex = 6
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(32, 87)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(185, 3)
        Me.Label35.TabIndex = 34
        '
        'PBoxGensLED
        '
        Me.PBoxGensLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxGensLED.Image = My.Resources.Resources.LED亮
        Me.PBoxGensLED.Location = New System.Drawing.Point(541, 58)
        Me.PBoxGensLED.Name = "PBoxGensLED"
        Me.PBoxGensLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxGensLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxGensLED.TabIndex = 23
        Me.PBoxGensLED.TabStop = False
        '
        'PBoxAtsLED
        '
        Me.PBoxAtsLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxAtsLED.Image = My.Resources.Resources.LED亮
        Me.PBoxAtsLED.Location = New System.Drawing.Point(222, 80)
        Me.PBoxAtsLED.Name = "PBoxAtsLED"
        Me.PBoxAtsLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxAtsLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxAtsLED.TabIndex = 23
        Me.PBoxAtsLED.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Button13)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Button14)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.PictureBox4)
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Controls.Add(Me.PictureBox2)
        Me.Panel7.Location = New System.Drawing.Point(110, 232)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(586, 105)
        Me.Panel7.TabIndex = 33
        '
        'Label22
        '
        Me.Label22.Image = My.Resources.Resources.HGM6520V10_Q1
        Me.Label22.Location = New System.Drawing.Point(258, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 47)
        Me.Label22.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(297, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(3, 39)
        Me.Label21.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(547, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(3, 18)
        Me.Label20.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(30, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(3, 18)
        Me.Label19.TabIndex = 37
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(547, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(3, 10)
        Me.Label18.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(30, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(3, 10)
        Me.Label17.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(379, 87)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 3)
        Me.Label16.TabIndex = 36
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(244, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 3)
        Me.Label10.TabIndex = 35
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(378, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(3, 18)
        Me.Label15.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(243, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(3, 18)
        Me.Label11.TabIndex = 35
        '
        'Button13
        '
        Me.Button13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackgroundImage = My.Resources.Resources.GENS
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Location = New System.Drawing.Point(526, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(47, 47)
        Me.Button13.TabIndex = 7
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(349, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(3, 18)
        Me.Label14.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(214, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(3, 18)
        Me.Label12.TabIndex = 34
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.LOAD
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Location = New System.Drawing.Point(10, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(47, 47)
        Me.Button14.TabIndex = 6
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(32, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(185, 3)
        Me.Label13.TabIndex = 34
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Image = My.Resources.Resources.LED亮
        Me.PictureBox4.Location = New System.Drawing.Point(23, 58)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Image = My.Resources.Resources.LED亮
        Me.PictureBox1.Location = New System.Drawing.Point(541, 58)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Image = My.Resources.Resources.LED亮
        Me.PictureBox3.Location = New System.Drawing.Point(357, 80)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = My.Resources.Resources.LED亮
        Me.PictureBox2.Location = New System.Drawing.Point(222, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Location = New System.Drawing.Point(27, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(174, 224)
        Me.Panel5.TabIndex = 32
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.OK
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(65, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(47, 47)
        Me.Button5.TabIndex = 5
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.RIGHT
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(118, 104)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 47)
        Me.Button4.TabIndex = 4
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.LEFT
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(12, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(47, 47)
        Me.Button3.TabIndex = 3
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.DOWN
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(65, 157)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 47)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.UP
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(65, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 47)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PBoxLED4)
        Me.Panel4.Controls.Add(Me.PBoxLED3)
        Me.Panel4.Controls.Add(Me.PBoxLED2)
        Me.Panel4.Controls.Add(Me.LblLED4)
        Me.Panel4.Controls.Add(Me.LblLED3)
        Me.Panel4.Controls.Add(Me.LblLED2)
        Me.Panel4.Controls.Add(Me.PBoxLED1)
        Me.Panel4.Controls.Add(Me.LblLED1)
        Me.Panel4.Location = New System.Drawing.Point(623, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(225, 224)
        Me.Panel4.TabIndex = 31
        '
        'PBoxLED4
        '
        Me.PBoxLED4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxLED4.Image = My.Resources.Resources.LED亮
        Me.PBoxLED4.Location = New System.Drawing.Point(12, 191)
        Me.PBoxLED4.Name = "PBoxLED4"
        Me.PBoxLED4.Size = New System.Drawing.Size(16, 16)
        Me.PBoxLED4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxLED4.TabIndex = 23
        Me.PBoxLED4.TabStop = False
        '
        'PBoxLED3
        '
        Me.PBoxLED3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxLED3.Image = My.Resources.Resources.LED亮
        Me.PBoxLED3.Location = New System.Drawing.Point(12, 142)
        Me.PBoxLED3.Name = "PBoxLED3"
        Me.PBoxLED3.Size = New System.Drawing.Size(16, 16)
        Me.PBoxLED3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxLED3.TabIndex = 22
        Me.PBoxLED3.TabStop = False
        '
        'PBoxLED2
        '
        Me.PBoxLED2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxLED2.Image = My.Resources.Resources.LED亮
        Me.PBoxLED2.Location = New System.Drawing.Point(12, 89)
        Me.PBoxLED2.Name = "PBoxLED2"
        Me.PBoxLED2.Size = New System.Drawing.Size(16, 16)
        Me.PBoxLED2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxLED2.TabIndex = 21
        Me.PBoxLED2.TabStop = False
        '
        'LblLED4
        '
        Me.LblLED4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblLED4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLED4.Location = New System.Drawing.Point(39, 181)
        Me.LblLED4.Name = "LblLED4"
        Me.LblLED4.Size = New System.Drawing.Size(183, 32)
        Me.LblLED4.TabIndex = 20
        Me.LblLED4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLED3
        '
        Me.LblLED3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblLED3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLED3.Location = New System.Drawing.Point(39, 133)
        Me.LblLED3.Name = "LblLED3"
        Me.LblLED3.Size = New System.Drawing.Size(183, 32)
        Me.LblLED3.TabIndex = 19
        Me.LblLED3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLED2
        '
        Me.LblLED2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblLED2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLED2.Location = New System.Drawing.Point(39, 82)
        Me.LblLED2.Name = "LblLED2"
        Me.LblLED2.Size = New System.Drawing.Size(183, 32)
        Me.LblLED2.TabIndex = 18
        Me.LblLED2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBoxLED1
        '
        Me.PBoxLED1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxLED1.Image = My.Resources.Resources.LED亮
        Me.PBoxLED1.Location = New System.Drawing.Point(12, 39)
        Me.PBoxLED1.Name = "PBoxLED1"
        Me.PBoxLED1.Size = New System.Drawing.Size(16, 16)
        Me.PBoxLED1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxLED1.TabIndex = 17
        Me.PBoxLED1.TabStop = False
        '
        'LblLED1
        '
        Me.LblLED1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblLED1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLED1.Location = New System.Drawing.Point(39, 32)
        Me.LblLED1.Name = "LblLED1"
        Me.LblLED1.Size = New System.Drawing.Size(183, 32)
        Me.LblLED1.TabIndex = 13
        Me.LblLED1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LCD
        '
        Me.LCD.BackColor = System.Drawing.Color.GreenYellow
        Me.LCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCD.Location = New System.Drawing.Point(222, 28)
        Me.LCD.Name = "LCD"
        Me.LCD.Size = New System.Drawing.Size(384, 192)
        Me.LCD.TabIndex = 0
        Me.LCD.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.PBoxAutoLED)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.PBoxTestLED)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.PBoxManuLED)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.PBoxStopLED)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(62, 339)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(718, 132)
        Me.Panel3.TabIndex = 30
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.START
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Location = New System.Drawing.Point(595, 37)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 64)
        Me.Button12.TabIndex = 12
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources._AUTO
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Location = New System.Drawing.Point(450, 37)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 64)
        Me.Button11.TabIndex = 11
        Me.Button11.UseVisualStyleBackColor = True
        '
        'PBoxAutoLED
        '
        Me.PBoxAutoLED.BackColor = System.Drawing.Color.Silver
        Me.PBoxAutoLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxAutoLED.Image = My.Resources.Resources.LED亮
        Me.PBoxAutoLED.Location = New System.Drawing.Point(498, 21)
        Me.PBoxAutoLED.Name = "PBoxAutoLED"
        Me.PBoxAutoLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxAutoLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxAutoLED.TabIndex = 27
        Me.PBoxAutoLED.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.None
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(315, 37)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 64)
        Me.Button10.TabIndex = 10
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PBoxTestLED
        '
        Me.PBoxTestLED.BackColor = System.Drawing.Color.Silver
        Me.PBoxTestLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxTestLED.Image = My.Resources.Resources.LED亮
        Me.PBoxTestLED.Location = New System.Drawing.Point(363, 21)
        Me.PBoxTestLED.Name = "PBoxTestLED"
        Me.PBoxTestLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxTestLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxTestLED.TabIndex = 26
        Me.PBoxTestLED.TabStop = False
        Me.PBoxTestLED.Visible = False
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.MANU
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Location = New System.Drawing.Point(180, 37)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(64, 64)
        Me.Button9.TabIndex = 9
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PBoxManuLED
        '
        Me.PBoxManuLED.BackColor = System.Drawing.Color.Silver
        Me.PBoxManuLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxManuLED.Image = My.Resources.Resources.LED亮
        Me.PBoxManuLED.Location = New System.Drawing.Point(228, 21)
        Me.PBoxManuLED.Name = "PBoxManuLED"
        Me.PBoxManuLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxManuLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxManuLED.TabIndex = 25
        Me.PBoxManuLED.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(582, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 106)
        Me.Label5.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(437, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 106)
        Me.Label4.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(300, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 106)
        Me.Label3.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(167, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 106)
        Me.Label2.TabIndex = 34
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources._STOP
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Location = New System.Drawing.Point(48, 37)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 64)
        Me.Button8.TabIndex = 8
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PBoxStopLED
        '
        Me.PBoxStopLED.BackColor = System.Drawing.Color.Silver
        Me.PBoxStopLED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PBoxStopLED.Image = My.Resources.Resources.LED亮
        Me.PBoxStopLED.Location = New System.Drawing.Point(96, 21)
        Me.PBoxStopLED.Name = "PBoxStopLED"
        Me.PBoxStopLED.Size = New System.Drawing.Size(16, 16)
        Me.PBoxStopLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBoxStopLED.TabIndex = 24
        Me.PBoxStopLED.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(35, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 106)
        Me.Label1.TabIndex = 34
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 600
        '
        'Frm模拟显示
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 484)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm模拟显示"
        Me.Text = "模拟显示"
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PBoxGensLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxAtsLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PBoxLED4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLED3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxLED1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PBoxAutoLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxTestLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxManuLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxStopLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LCD As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents LblLED1 As System.Windows.Forms.Label
    Friend WithEvents PBoxLED1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLED4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLED3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxLED2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblLED4 As System.Windows.Forms.Label
    Friend WithEvents LblLED3 As System.Windows.Forms.Label
    Friend WithEvents LblLED2 As System.Windows.Forms.Label
    Friend WithEvents PBoxAutoLED As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxTestLED As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxManuLED As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxStopLED As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PBoxGensLED As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxAtsLED As System.Windows.Forms.PictureBox
End Class
