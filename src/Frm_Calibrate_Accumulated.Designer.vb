<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_Accumulated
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
        Me._Frame2_48 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me._Frame2_108 = New System.Windows.Forms.GroupBox
        Me._RunText_3 = New System.Windows.Forms.TextBox
        Me._Frame2_49 = New System.Windows.Forms.GroupBox
        Me._Label66_10 = New System.Windows.Forms.Label
        Me._Run_Label_2 = New System.Windows.Forms.Label
        Me._Frame2_50 = New System.Windows.Forms.GroupBox
        Me.RunEnergySet_Command = New System.Windows.Forms.Button
        Me._Frame2_102 = New System.Windows.Forms.GroupBox
        Me._Frame2_97 = New System.Windows.Forms.GroupBox
        Me._Run_Label_1 = New System.Windows.Forms.Label
        Me._Label66_8 = New System.Windows.Forms.Label
        Me._Frame2_96 = New System.Windows.Forms.GroupBox
        Me.RunNumSet_Command = New System.Windows.Forms.Button
        Me._Frame2_95 = New System.Windows.Forms.GroupBox
        Me._RunText_2 = New System.Windows.Forms.TextBox
        Me._Frame2_91 = New System.Windows.Forms.GroupBox
        Me._Frame2_94 = New System.Windows.Forms.GroupBox
        Me._Run_Label_0 = New System.Windows.Forms.Label
        Me._Label66_7 = New System.Windows.Forms.Label
        Me._Frame2_93 = New System.Windows.Forms.GroupBox
        Me.RuntimeSet_Command = New System.Windows.Forms.Button
        Me._Frame2_92 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me._RunText_1 = New System.Windows.Forms.TextBox
        Me._RunText_0 = New System.Windows.Forms.TextBox
        Me._Label66_5 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me._Frame2_48.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me._Frame2_108.SuspendLayout()
        Me._Frame2_49.SuspendLayout()
        Me._Frame2_50.SuspendLayout()
        Me._Frame2_102.SuspendLayout()
        Me._Frame2_97.SuspendLayout()
        Me._Frame2_96.SuspendLayout()
        Me._Frame2_95.SuspendLayout()
        Me._Frame2_91.SuspendLayout()
        Me._Frame2_94.SuspendLayout()
        Me._Frame2_93.SuspendLayout()
        Me._Frame2_92.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me._Frame2_48)
        Me.Panel1.Controls.Add(Me._Frame2_102)
        Me.Panel1.Controls.Add(Me._Frame2_91)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 649)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_48
        '
        Me._Frame2_48.Controls.Add(Me.GroupBox10)
        Me._Frame2_48.Controls.Add(Me.GroupBox6)
        Me._Frame2_48.Controls.Add(Me.GroupBox2)
        Me._Frame2_48.Controls.Add(Me.GroupBox1)
        Me._Frame2_48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me._Frame2_48.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_48.Location = New System.Drawing.Point(12, 218)
        Me._Frame2_48.Name = "_Frame2_48"
        Me._Frame2_48.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_48.Size = New System.Drawing.Size(597, 418)
        Me._Frame2_48.TabIndex = 703
        Me._Frame2_48.TabStop = False
        Me._Frame2_48.Text = "Generator energy"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(4, 318)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(587, 94)
        Me.GroupBox10.TabIndex = 707
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "kVAr h"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox3)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(11, 21)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(157, 62)
        Me.GroupBox11.TabIndex = 703
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Set kVAr h to"
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(24, 25)
        Me.TextBox3.MaxLength = 7
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(84, 21)
        Me.TextBox3.TabIndex = 704
        Me.TextBox3.Text = "0"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label5)
        Me.GroupBox12.Controls.Add(Me.Label6)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(420, 21)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox12.Size = New System.Drawing.Size(159, 62)
        Me.GroupBox12.TabIndex = 698
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Current module reading"
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(30, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(103, 17)
        Me.Label5.TabIndex = 700
        Me.Label5.Text = "kVAr h"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(4, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(141, 20)
        Me.Label6.TabIndex = 699
        Me.Label6.Text = "---"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button3)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(275, 27)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox13.Size = New System.Drawing.Size(111, 49)
        Me.GroupBox13.TabIndex = 701
        Me.GroupBox13.TabStop = False
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(10, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(93, 25)
        Me.Button3.TabIndex = 702
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(4, 218)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(587, 94)
        Me.GroupBox6.TabIndex = 706
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "kVA h"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(11, 21)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(157, 62)
        Me.GroupBox7.TabIndex = 703
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Set kVA h to"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(24, 25)
        Me.TextBox2.MaxLength = 7
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(84, 21)
        Me.TextBox2.TabIndex = 704
        Me.TextBox2.Text = "0"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(420, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(159, 62)
        Me.GroupBox8.TabIndex = 698
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current module reading"
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(30, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(103, 17)
        Me.Label3.TabIndex = 700
        Me.Label3.Text = "kVA h"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(141, 20)
        Me.Label4.TabIndex = 699
        Me.Label4.Text = "---"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button2)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(275, 27)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(111, 49)
        Me.GroupBox9.TabIndex = 701
        Me.GroupBox9.TabStop = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(10, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(93, 25)
        Me.Button2.TabIndex = 702
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(4, 118)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(587, 94)
        Me.GroupBox2.TabIndex = 705
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Negative KWh"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(11, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(157, 62)
        Me.GroupBox3.TabIndex = 703
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Set negative KWh to"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(24, 25)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(84, 21)
        Me.TextBox1.TabIndex = 704
        Me.TextBox1.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(420, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(159, 62)
        Me.GroupBox4.TabIndex = 698
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current module reading"
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(103, 17)
        Me.Label1.TabIndex = 700
        Me.Label1.Text = "Negative KWh"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(141, 20)
        Me.Label2.TabIndex = 699
        Me.Label2.Text = "---"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(275, 27)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(111, 49)
        Me.GroupBox5.TabIndex = 701
        Me.GroupBox5.TabStop = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(10, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(93, 25)
        Me.Button1.TabIndex = 702
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me._Frame2_108)
        Me.GroupBox1.Controls.Add(Me._Frame2_49)
        Me.GroupBox1.Controls.Add(Me._Frame2_50)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(4, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(587, 94)
        Me.GroupBox1.TabIndex = 704
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Positive KWh"
        '
        '_Frame2_108
        '
        Me._Frame2_108.Controls.Add(Me._RunText_3)
        Me._Frame2_108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_108.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_108.Location = New System.Drawing.Point(11, 21)
        Me._Frame2_108.Name = "_Frame2_108"
        Me._Frame2_108.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_108.Size = New System.Drawing.Size(157, 62)
        Me._Frame2_108.TabIndex = 703
        Me._Frame2_108.TabStop = False
        Me._Frame2_108.Text = "Set positive KWh to"
        '
        '_RunText_3
        '
        Me._RunText_3.AcceptsReturn = True
        Me._RunText_3.BackColor = System.Drawing.SystemColors.Window
        Me._RunText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._RunText_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RunText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._RunText_3.Location = New System.Drawing.Point(24, 25)
        Me._RunText_3.MaxLength = 7
        Me._RunText_3.Name = "_RunText_3"
        Me._RunText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RunText_3.Size = New System.Drawing.Size(84, 21)
        Me._RunText_3.TabIndex = 704
        Me._RunText_3.Text = "0"
        '
        '_Frame2_49
        '
        Me._Frame2_49.Controls.Add(Me._Label66_10)
        Me._Frame2_49.Controls.Add(Me._Run_Label_2)
        Me._Frame2_49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_49.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_49.Location = New System.Drawing.Point(420, 21)
        Me._Frame2_49.Name = "_Frame2_49"
        Me._Frame2_49.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_49.Size = New System.Drawing.Size(159, 62)
        Me._Frame2_49.TabIndex = 698
        Me._Frame2_49.TabStop = False
        Me._Frame2_49.Text = "Current module reading"
        '
        '_Label66_10
        '
        Me._Label66_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label66_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label66_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_10.Location = New System.Drawing.Point(30, 20)
        Me._Label66_10.Name = "_Label66_10"
        Me._Label66_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label66_10.Size = New System.Drawing.Size(103, 17)
        Me._Label66_10.TabIndex = 700
        Me._Label66_10.Text = "Positive KWh"
        Me._Label66_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Run_Label_2
        '
        Me._Run_Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Run_Label_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Run_Label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_2.Location = New System.Drawing.Point(4, 37)
        Me._Run_Label_2.Name = "_Run_Label_2"
        Me._Run_Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Run_Label_2.Size = New System.Drawing.Size(141, 20)
        Me._Run_Label_2.TabIndex = 699
        Me._Run_Label_2.Text = "---"
        Me._Run_Label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_50
        '
        Me._Frame2_50.Controls.Add(Me.RunEnergySet_Command)
        Me._Frame2_50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame2_50.Location = New System.Drawing.Point(275, 27)
        Me._Frame2_50.Name = "_Frame2_50"
        Me._Frame2_50.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_50.Size = New System.Drawing.Size(111, 49)
        Me._Frame2_50.TabIndex = 701
        Me._Frame2_50.TabStop = False
        '
        'RunEnergySet_Command
        '
        Me.RunEnergySet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.RunEnergySet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RunEnergySet_Command.Location = New System.Drawing.Point(10, 17)
        Me.RunEnergySet_Command.Name = "RunEnergySet_Command"
        Me.RunEnergySet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RunEnergySet_Command.Size = New System.Drawing.Size(93, 25)
        Me.RunEnergySet_Command.TabIndex = 702
        Me.RunEnergySet_Command.Text = "Set"
        Me.RunEnergySet_Command.UseVisualStyleBackColor = False
        '
        '_Frame2_102
        '
        Me._Frame2_102.Controls.Add(Me._Frame2_97)
        Me._Frame2_102.Controls.Add(Me._Frame2_96)
        Me._Frame2_102.Controls.Add(Me._Frame2_95)
        Me._Frame2_102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me._Frame2_102.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_102.Location = New System.Drawing.Point(12, 116)
        Me._Frame2_102.Name = "_Frame2_102"
        Me._Frame2_102.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_102.Size = New System.Drawing.Size(597, 96)
        Me._Frame2_102.TabIndex = 702
        Me._Frame2_102.TabStop = False
        Me._Frame2_102.Text = "Number of starts"
        '
        '_Frame2_97
        '
        Me._Frame2_97.Controls.Add(Me._Run_Label_1)
        Me._Frame2_97.Controls.Add(Me._Label66_8)
        Me._Frame2_97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_97.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_97.Location = New System.Drawing.Point(421, 20)
        Me._Frame2_97.Name = "_Frame2_97"
        Me._Frame2_97.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_97.Size = New System.Drawing.Size(162, 66)
        Me._Frame2_97.TabIndex = 177
        Me._Frame2_97.TabStop = False
        Me._Frame2_97.Text = "Current module reading"
        '
        '_Run_Label_1
        '
        Me._Run_Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Run_Label_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Run_Label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_1.Location = New System.Drawing.Point(24, 37)
        Me._Run_Label_1.Name = "_Run_Label_1"
        Me._Run_Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Run_Label_1.Size = New System.Drawing.Size(105, 24)
        Me._Run_Label_1.TabIndex = 190
        Me._Run_Label_1.Text = "---"
        Me._Run_Label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label66_8
        '
        Me._Label66_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label66_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label66_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_8.Location = New System.Drawing.Point(30, 20)
        Me._Label66_8.Name = "_Label66_8"
        Me._Label66_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label66_8.Size = New System.Drawing.Size(103, 17)
        Me._Label66_8.TabIndex = 189
        Me._Label66_8.Text = "Number of starts"
        Me._Label66_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_96
        '
        Me._Frame2_96.Controls.Add(Me.RunNumSet_Command)
        Me._Frame2_96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame2_96.Location = New System.Drawing.Point(276, 26)
        Me._Frame2_96.Name = "_Frame2_96"
        Me._Frame2_96.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_96.Size = New System.Drawing.Size(111, 49)
        Me._Frame2_96.TabIndex = 176
        Me._Frame2_96.TabStop = False
        '
        'RunNumSet_Command
        '
        Me.RunNumSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.RunNumSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RunNumSet_Command.Location = New System.Drawing.Point(10, 17)
        Me.RunNumSet_Command.Name = "RunNumSet_Command"
        Me.RunNumSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RunNumSet_Command.Size = New System.Drawing.Size(93, 25)
        Me.RunNumSet_Command.TabIndex = 185
        Me.RunNumSet_Command.Text = "Set"
        Me.RunNumSet_Command.UseVisualStyleBackColor = False
        '
        '_Frame2_95
        '
        Me._Frame2_95.Controls.Add(Me._RunText_2)
        Me._Frame2_95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_95.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_95.Location = New System.Drawing.Point(12, 20)
        Me._Frame2_95.Name = "_Frame2_95"
        Me._Frame2_95.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_95.Size = New System.Drawing.Size(157, 66)
        Me._Frame2_95.TabIndex = 175
        Me._Frame2_95.TabStop = False
        Me._Frame2_95.Text = "Set number of starts to"
        '
        '_RunText_2
        '
        Me._RunText_2.AcceptsReturn = True
        Me._RunText_2.BackColor = System.Drawing.SystemColors.Window
        Me._RunText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._RunText_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RunText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._RunText_2.Location = New System.Drawing.Point(24, 27)
        Me._RunText_2.MaxLength = 5
        Me._RunText_2.Name = "_RunText_2"
        Me._RunText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RunText_2.Size = New System.Drawing.Size(84, 21)
        Me._RunText_2.TabIndex = 180
        Me._RunText_2.Text = "0"
        '
        '_Frame2_91
        '
        Me._Frame2_91.Controls.Add(Me._Frame2_94)
        Me._Frame2_91.Controls.Add(Me._Frame2_93)
        Me._Frame2_91.Controls.Add(Me._Frame2_92)
        Me._Frame2_91.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me._Frame2_91.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_91.Location = New System.Drawing.Point(12, 12)
        Me._Frame2_91.Name = "_Frame2_91"
        Me._Frame2_91.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_91.Size = New System.Drawing.Size(597, 98)
        Me._Frame2_91.TabIndex = 701
        Me._Frame2_91.TabStop = False
        Me._Frame2_91.Text = "Engine Hours Run"
        '
        '_Frame2_94
        '
        Me._Frame2_94.Controls.Add(Me._Run_Label_0)
        Me._Frame2_94.Controls.Add(Me._Label66_7)
        Me._Frame2_94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_94.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_94.Location = New System.Drawing.Point(421, 20)
        Me._Frame2_94.Name = "_Frame2_94"
        Me._Frame2_94.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_94.Size = New System.Drawing.Size(160, 67)
        Me._Frame2_94.TabIndex = 174
        Me._Frame2_94.TabStop = False
        Me._Frame2_94.Text = "Current module reading"
        '
        '_Run_Label_0
        '
        Me._Run_Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Run_Label_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Run_Label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_0.Location = New System.Drawing.Point(4, 40)
        Me._Run_Label_0.Name = "_Run_Label_0"
        Me._Run_Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Run_Label_0.Size = New System.Drawing.Size(141, 21)
        Me._Run_Label_0.TabIndex = 188
        Me._Run_Label_0.Text = "---"
        Me._Run_Label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label66_7
        '
        Me._Label66_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label66_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label66_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_7.Location = New System.Drawing.Point(30, 14)
        Me._Label66_7.Name = "_Label66_7"
        Me._Label66_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label66_7.Size = New System.Drawing.Size(102, 17)
        Me._Label66_7.TabIndex = 187
        Me._Label66_7.Text = "Hours run"
        Me._Label66_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_93
        '
        Me._Frame2_93.Controls.Add(Me.RuntimeSet_Command)
        Me._Frame2_93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame2_93.Location = New System.Drawing.Point(276, 32)
        Me._Frame2_93.Name = "_Frame2_93"
        Me._Frame2_93.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_93.Size = New System.Drawing.Size(109, 49)
        Me._Frame2_93.TabIndex = 173
        Me._Frame2_93.TabStop = False
        '
        'RuntimeSet_Command
        '
        Me.RuntimeSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.RuntimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RuntimeSet_Command.Location = New System.Drawing.Point(8, 17)
        Me.RuntimeSet_Command.Name = "RuntimeSet_Command"
        Me.RuntimeSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RuntimeSet_Command.Size = New System.Drawing.Size(93, 25)
        Me.RuntimeSet_Command.TabIndex = 184
        Me.RuntimeSet_Command.Text = "Set"
        Me.RuntimeSet_Command.UseVisualStyleBackColor = False
        '
        '_Frame2_92
        '
        Me._Frame2_92.Controls.Add(Me.Label7)
        Me._Frame2_92.Controls.Add(Me._RunText_1)
        Me._Frame2_92.Controls.Add(Me._RunText_0)
        Me._Frame2_92.Controls.Add(Me._Label66_5)
        Me._Frame2_92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_92.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_92.Location = New System.Drawing.Point(14, 24)
        Me._Frame2_92.Name = "_Frame2_92"
        Me._Frame2_92.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_92.Size = New System.Drawing.Size(155, 63)
        Me._Frame2_92.TabIndex = 172
        Me._Frame2_92.TabStop = False
        Me._Frame2_92.Text = "Set hours run time to..."
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(9, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(39, 17)
        Me.Label7.TabIndex = 187
        Me.Label7.Text = "hours"
        '
        '_RunText_1
        '
        Me._RunText_1.AcceptsReturn = True
        Me._RunText_1.BackColor = System.Drawing.SystemColors.Window
        Me._RunText_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._RunText_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RunText_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._RunText_1.Location = New System.Drawing.Point(102, 36)
        Me._RunText_1.MaxLength = 2
        Me._RunText_1.Name = "_RunText_1"
        Me._RunText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RunText_1.Size = New System.Drawing.Size(20, 21)
        Me._RunText_1.TabIndex = 179
        Me._RunText_1.Text = "0"
        '
        '_RunText_0
        '
        Me._RunText_0.AcceptsReturn = True
        Me._RunText_0.BackColor = System.Drawing.SystemColors.Window
        Me._RunText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._RunText_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._RunText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._RunText_0.Location = New System.Drawing.Point(12, 36)
        Me._RunText_0.MaxLength = 5
        Me._RunText_0.Name = "_RunText_0"
        Me._RunText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._RunText_0.Size = New System.Drawing.Size(59, 21)
        Me._RunText_0.TabIndex = 178
        Me._RunText_0.Text = "0"
        '
        '_Label66_5
        '
        Me._Label66_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label66_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label66_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_5.Location = New System.Drawing.Point(104, 16)
        Me._Label66_5.Name = "_Label66_5"
        Me._Label66_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label66_5.Size = New System.Drawing.Size(39, 17)
        Me._Label66_5.TabIndex = 186
        Me._Label66_5.Text = "Mins"
        '
        'Frm_Calibrate_Accumulated
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 679)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_Accumulated"
        Me.Text = "Frm_Calibrate_Accumulated"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_48.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me._Frame2_108.ResumeLayout(False)
        Me._Frame2_108.PerformLayout()
        Me._Frame2_49.ResumeLayout(False)
        Me._Frame2_50.ResumeLayout(False)
        Me._Frame2_102.ResumeLayout(False)
        Me._Frame2_97.ResumeLayout(False)
        Me._Frame2_96.ResumeLayout(False)
        Me._Frame2_95.ResumeLayout(False)
        Me._Frame2_95.PerformLayout()
        Me._Frame2_91.ResumeLayout(False)
        Me._Frame2_94.ResumeLayout(False)
        Me._Frame2_93.ResumeLayout(False)
        Me._Frame2_92.ResumeLayout(False)
        Me._Frame2_92.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_48 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Public WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_108 As System.Windows.Forms.GroupBox
    Public WithEvents _RunText_3 As System.Windows.Forms.TextBox
    Public WithEvents _Frame2_49 As System.Windows.Forms.GroupBox
    Public WithEvents _Label66_10 As System.Windows.Forms.Label
    Public WithEvents _Run_Label_2 As System.Windows.Forms.Label
    Public WithEvents _Frame2_50 As System.Windows.Forms.GroupBox
    Public WithEvents RunEnergySet_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_102 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_97 As System.Windows.Forms.GroupBox
    Public WithEvents _Run_Label_1 As System.Windows.Forms.Label
    Public WithEvents _Label66_8 As System.Windows.Forms.Label
    Public WithEvents _Frame2_96 As System.Windows.Forms.GroupBox
    Public WithEvents RunNumSet_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_95 As System.Windows.Forms.GroupBox
    Public WithEvents _RunText_2 As System.Windows.Forms.TextBox
    Public WithEvents _Frame2_91 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_94 As System.Windows.Forms.GroupBox
    Public WithEvents _Run_Label_0 As System.Windows.Forms.Label
    Public WithEvents _Label66_7 As System.Windows.Forms.Label
    Public WithEvents _Frame2_93 As System.Windows.Forms.GroupBox
    Public WithEvents RuntimeSet_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_92 As System.Windows.Forms.GroupBox
    Public WithEvents _RunText_1 As System.Windows.Forms.TextBox
    Public WithEvents _RunText_0 As System.Windows.Forms.TextBox
    Public WithEvents _Label66_5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Label7 As System.Windows.Forms.Label
End Class
