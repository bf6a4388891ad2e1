<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input_Analogue_Oil2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Input_Analogue_Oil2))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Frame2_7 = New System.Windows.Forms.GroupBox
        Me._Frame2_8 = New System.Windows.Forms.GroupBox
        Me._hide_Check_6 = New System.Windows.Forms.CheckBox
        Me._OPInSet_Alarm_1 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_2 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_label_1 = New System.Windows.Forms.Label
        Me._OPInSet_Alarm_label_2 = New System.Windows.Forms.Label
        Me._Label2_125 = New System.Windows.Forms.Label
        Me._Label2_124 = New System.Windows.Forms.Label
        Me._Frame2_9 = New System.Windows.Forms.GroupBox
        Me._OPInSet_Alarm_0 = New System.Windows.Forms.HScrollBar
        Me._OPInSet_Alarm_label_0 = New System.Windows.Forms.Label
        Me._Label2_123 = New System.Windows.Forms.Label
        Me._Edit_OilIn_Combo_0 = New System.Windows.Forms.ComboBox
        Me._OPCurve_Command_0 = New System.Windows.Forms.Button
        Me._Label2_11 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me._Frame2_7.SuspendLayout()
        Me._Frame2_8.SuspendLayout()
        Me._Frame2_9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_7)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 299)
        Me.Panel1.TabIndex = 1
        '
        '_Frame2_7
        '
        Me._Frame2_7.Controls.Add(Me._Frame2_8)
        Me._Frame2_7.Controls.Add(Me._Frame2_9)
        Me._Frame2_7.Controls.Add(Me._Edit_OilIn_Combo_0)
        Me._Frame2_7.Controls.Add(Me._OPCurve_Command_0)
        Me._Frame2_7.Controls.Add(Me._Label2_11)
        Me._Frame2_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_7.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_7.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_7.Name = "_Frame2_7"
        Me._Frame2_7.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_7.Size = New System.Drawing.Size(497, 293)
        Me._Frame2_7.TabIndex = 505
        Me._Frame2_7.TabStop = False
        Me._Frame2_7.Text = "Oil Pressure"
        '
        '_Frame2_8
        '
        Me._Frame2_8.Controls.Add(Me._hide_Check_6)
        Me._Frame2_8.Controls.Add(Me._OPInSet_Alarm_1)
        Me._Frame2_8.Controls.Add(Me._OPInSet_Alarm_2)
        Me._Frame2_8.Controls.Add(Me._OPInSet_Alarm_label_1)
        Me._Frame2_8.Controls.Add(Me._OPInSet_Alarm_label_2)
        Me._Frame2_8.Controls.Add(Me._Label2_125)
        Me._Frame2_8.Controls.Add(Me._Label2_124)
        Me._Frame2_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_8.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_8.Location = New System.Drawing.Point(8, 68)
        Me._Frame2_8.Name = "_Frame2_8"
        Me._Frame2_8.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_8.Size = New System.Drawing.Size(481, 97)
        Me._Frame2_8.TabIndex = 508
        Me._Frame2_8.TabStop = False
        Me._Frame2_8.Text = "      Pre-alarm"
        '
        '_hide_Check_6
        '
        Me._hide_Check_6.BackColor = System.Drawing.SystemColors.Control
        Me._hide_Check_6.Checked = True
        Me._hide_Check_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me._hide_Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._hide_Check_6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._hide_Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._hide_Check_6.Location = New System.Drawing.Point(8, 0)
        Me._hide_Check_6.Name = "_hide_Check_6"
        Me._hide_Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._hide_Check_6.Size = New System.Drawing.Size(13, 13)
        Me._hide_Check_6.TabIndex = 23
        Me._hide_Check_6.Text = "Check9"
        Me._hide_Check_6.UseVisualStyleBackColor = False
        '
        '_OPInSet_Alarm_1
        '
        Me._OPInSet_Alarm_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_1.LargeChange = 1
        Me._OPInSet_Alarm_1.Location = New System.Drawing.Point(6, 44)
        Me._OPInSet_Alarm_1.Maximum = 399
        Me._OPInSet_Alarm_1.Minimum = 1
        Me._OPInSet_Alarm_1.Name = "_OPInSet_Alarm_1"
        Me._OPInSet_Alarm_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_1.Size = New System.Drawing.Size(225, 21)
        Me._OPInSet_Alarm_1.TabIndex = 24
        Me._OPInSet_Alarm_1.TabStop = True
        Me._OPInSet_Alarm_1.Value = 1
        '
        '_OPInSet_Alarm_2
        '
        Me._OPInSet_Alarm_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_2.LargeChange = 1
        Me._OPInSet_Alarm_2.Location = New System.Drawing.Point(246, 44)
        Me._OPInSet_Alarm_2.Maximum = 400
        Me._OPInSet_Alarm_2.Minimum = 2
        Me._OPInSet_Alarm_2.Name = "_OPInSet_Alarm_2"
        Me._OPInSet_Alarm_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_2.Size = New System.Drawing.Size(221, 21)
        Me._OPInSet_Alarm_2.TabIndex = 25
        Me._OPInSet_Alarm_2.TabStop = True
        Me._OPInSet_Alarm_2.Value = 2
        '
        '_OPInSet_Alarm_label_1
        '
        Me._OPInSet_Alarm_label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_1.Location = New System.Drawing.Point(8, 24)
        Me._OPInSet_Alarm_label_1.Name = "_OPInSet_Alarm_label_1"
        Me._OPInSet_Alarm_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_1.Size = New System.Drawing.Size(223, 17)
        Me._OPInSet_Alarm_label_1.TabIndex = 512
        Me._OPInSet_Alarm_label_1.Text = "1.24 Bar     18.0 PSI     124 KPa"
        Me._OPInSet_Alarm_label_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_OPInSet_Alarm_label_2
        '
        Me._OPInSet_Alarm_label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_2.Location = New System.Drawing.Point(248, 24)
        Me._OPInSet_Alarm_label_2.Name = "_OPInSet_Alarm_label_2"
        Me._OPInSet_Alarm_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_2.Size = New System.Drawing.Size(217, 17)
        Me._OPInSet_Alarm_label_2.TabIndex = 511
        Me._OPInSet_Alarm_label_2.Text = "1.38 Bar     20.0 PSI     138 KPa"
        Me._OPInSet_Alarm_label_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_125
        '
        Me._Label2_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_125.Location = New System.Drawing.Point(54, 70)
        Me._Label2_125.Name = "_Label2_125"
        Me._Label2_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_125.Size = New System.Drawing.Size(129, 17)
        Me._Label2_125.TabIndex = 510
        Me._Label2_125.Text = "Pre-alarm trip"
        Me._Label2_125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_124
        '
        Me._Label2_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_124.Location = New System.Drawing.Point(296, 72)
        Me._Label2_124.Name = "_Label2_124"
        Me._Label2_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_124.Size = New System.Drawing.Size(125, 17)
        Me._Label2_124.TabIndex = 509
        Me._Label2_124.Text = "Pre alarm return"
        Me._Label2_124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_9
        '
        Me._Frame2_9.Controls.Add(Me._OPInSet_Alarm_0)
        Me._Frame2_9.Controls.Add(Me._OPInSet_Alarm_label_0)
        Me._Frame2_9.Controls.Add(Me._Label2_123)
        Me._Frame2_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_9.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_9.Location = New System.Drawing.Point(8, 184)
        Me._Frame2_9.Name = "_Frame2_9"
        Me._Frame2_9.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_9.Size = New System.Drawing.Size(241, 97)
        Me._Frame2_9.TabIndex = 505
        Me._Frame2_9.TabStop = False
        Me._Frame2_9.Text = "Shutdown"
        '
        '_OPInSet_Alarm_0
        '
        Me._OPInSet_Alarm_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_0.LargeChange = 1
        Me._OPInSet_Alarm_0.Location = New System.Drawing.Point(8, 44)
        Me._OPInSet_Alarm_0.Maximum = 398
        Me._OPInSet_Alarm_0.Name = "_OPInSet_Alarm_0"
        Me._OPInSet_Alarm_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_0.Size = New System.Drawing.Size(225, 21)
        Me._OPInSet_Alarm_0.TabIndex = 26
        Me._OPInSet_Alarm_0.TabStop = True
        '
        '_OPInSet_Alarm_label_0
        '
        Me._OPInSet_Alarm_label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPInSet_Alarm_label_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPInSet_Alarm_label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._OPInSet_Alarm_label_0.Location = New System.Drawing.Point(8, 24)
        Me._OPInSet_Alarm_label_0.Name = "_OPInSet_Alarm_label_0"
        Me._OPInSet_Alarm_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPInSet_Alarm_label_0.Size = New System.Drawing.Size(225, 17)
        Me._OPInSet_Alarm_label_0.TabIndex = 507
        Me._OPInSet_Alarm_label_0.Text = "1.03 Bar     14.9 PSI     103 KPa"
        Me._OPInSet_Alarm_label_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_123
        '
        Me._Label2_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_123.Location = New System.Drawing.Point(52, 72)
        Me._Label2_123.Name = "_Label2_123"
        Me._Label2_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_123.Size = New System.Drawing.Size(137, 13)
        Me._Label2_123.TabIndex = 506
        Me._Label2_123.Text = "Shutdown level"
        Me._Label2_123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Edit_OilIn_Combo_0
        '
        Me._Edit_OilIn_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_OilIn_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_OilIn_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_OilIn_Combo_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_OilIn_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_OilIn_Combo_0.Location = New System.Drawing.Point(128, 24)
        Me._Edit_OilIn_Combo_0.Name = "_Edit_OilIn_Combo_0"
        Me._Edit_OilIn_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_OilIn_Combo_0.Size = New System.Drawing.Size(201, 22)
        Me._Edit_OilIn_Combo_0.TabIndex = 21
        '
        '_OPCurve_Command_0
        '
        Me._OPCurve_Command_0.BackColor = System.Drawing.SystemColors.Control
        Me._OPCurve_Command_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OPCurve_Command_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OPCurve_Command_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._OPCurve_Command_0.Image = CType(resources.GetObject("_OPCurve_Command_0.Image"), System.Drawing.Image)
        Me._OPCurve_Command_0.Location = New System.Drawing.Point(352, 20)
        Me._OPCurve_Command_0.Name = "_OPCurve_Command_0"
        Me._OPCurve_Command_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OPCurve_Command_0.Size = New System.Drawing.Size(33, 27)
        Me._OPCurve_Command_0.TabIndex = 22
        Me._OPCurve_Command_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._OPCurve_Command_0.UseVisualStyleBackColor = False
        '
        '_Label2_11
        '
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_11.Location = New System.Drawing.Point(36, 24)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(77, 25)
        Me._Label2_11.TabIndex = 513
        Me._Label2_11.Text = "Input type"
        '
        'Frm_Input_Analogue_Oil2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 319)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input_Analogue_Oil2"
        Me.Text = "Frm_Input_Analogue_Oil2"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_7.ResumeLayout(False)
        Me._Frame2_8.ResumeLayout(False)
        Me._Frame2_9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_7 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame2_8 As System.Windows.Forms.GroupBox
    Public WithEvents _hide_Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _OPInSet_Alarm_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_label_1 As System.Windows.Forms.Label
    Public WithEvents _OPInSet_Alarm_label_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_125 As System.Windows.Forms.Label
    Public WithEvents _Label2_124 As System.Windows.Forms.Label
    Public WithEvents _Frame2_9 As System.Windows.Forms.GroupBox
    Public WithEvents _OPInSet_Alarm_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _OPInSet_Alarm_label_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_123 As System.Windows.Forms.Label
    Public WithEvents _Edit_OilIn_Combo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _OPCurve_Command_0 As System.Windows.Forms.Button
    Public WithEvents _Label2_11 As System.Windows.Forms.Label
End Class
