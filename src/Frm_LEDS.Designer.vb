<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LEDS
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
        Me._Frame2_20 = New System.Windows.Forms.GroupBox()
        Me._Edit_LCD_ComboA_0 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_Combo_0 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_ComboA_1 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_ComboA_2 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_ComboA_3 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_Combo_1 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_Combo_2 = New System.Windows.Forms.ComboBox()
        Me._Edit_LCD_Combo_3 = New System.Windows.Forms.ComboBox()
        Me._Label25_0 = New System.Windows.Forms.Label()
        Me._Label25_1 = New System.Windows.Forms.Label()
        Me._Label25_2 = New System.Windows.Forms.Label()
        Me._Label25_3 = New System.Windows.Forms.Label()
        Me.Insert_Command = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me._Frame2_20.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_20)
        Me.Panel1.Controls.Add(Me.Insert_Command)
        Me.Panel1.Location = New System.Drawing.Point(25, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(575, 245)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_20
        '
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_ComboA_0)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_Combo_0)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_ComboA_1)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_ComboA_2)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_ComboA_3)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_Combo_1)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_Combo_2)
        Me._Frame2_20.Controls.Add(Me._Edit_LCD_Combo_3)
        Me._Frame2_20.Controls.Add(Me._Label25_0)
        Me._Frame2_20.Controls.Add(Me._Label25_1)
        Me._Frame2_20.Controls.Add(Me._Label25_2)
        Me._Frame2_20.Controls.Add(Me._Label25_3)
        Me._Frame2_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_20.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_20.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_20.Name = "_Frame2_20"
        Me._Frame2_20.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_20.Size = New System.Drawing.Size(569, 193)
        Me._Frame2_20.TabIndex = 451
        Me._Frame2_20.TabStop = False
        Me._Frame2_20.Text = "Module LED indicators"
        '
        '_Edit_LCD_ComboA_0
        '
        Me._Edit_LCD_ComboA_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_ComboA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_ComboA_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_ComboA_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_ComboA_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_ComboA_0.Location = New System.Drawing.Point(108, 28)
        Me._Edit_LCD_ComboA_0.Name = "_Edit_LCD_ComboA_0"
        Me._Edit_LCD_ComboA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_ComboA_0.Size = New System.Drawing.Size(105, 22)
        Me._Edit_LCD_ComboA_0.TabIndex = 457
        '
        '_Edit_LCD_Combo_0
        '
        Me._Edit_LCD_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_Combo_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_Combo_0.Location = New System.Drawing.Point(224, 28)
        Me._Edit_LCD_Combo_0.Name = "_Edit_LCD_Combo_0"
        Me._Edit_LCD_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_Combo_0.Size = New System.Drawing.Size(309, 22)
        Me._Edit_LCD_Combo_0.TabIndex = 456
        '
        '_Edit_LCD_ComboA_1
        '
        Me._Edit_LCD_ComboA_1.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_ComboA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_ComboA_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_ComboA_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_ComboA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_ComboA_1.Location = New System.Drawing.Point(108, 64)
        Me._Edit_LCD_ComboA_1.Name = "_Edit_LCD_ComboA_1"
        Me._Edit_LCD_ComboA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_ComboA_1.Size = New System.Drawing.Size(105, 22)
        Me._Edit_LCD_ComboA_1.TabIndex = 455
        '
        '_Edit_LCD_ComboA_2
        '
        Me._Edit_LCD_ComboA_2.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_ComboA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_ComboA_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_ComboA_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_ComboA_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_ComboA_2.Location = New System.Drawing.Point(108, 100)
        Me._Edit_LCD_ComboA_2.Name = "_Edit_LCD_ComboA_2"
        Me._Edit_LCD_ComboA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_ComboA_2.Size = New System.Drawing.Size(105, 22)
        Me._Edit_LCD_ComboA_2.TabIndex = 454
        '
        '_Edit_LCD_ComboA_3
        '
        Me._Edit_LCD_ComboA_3.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_ComboA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_ComboA_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_ComboA_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_ComboA_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_ComboA_3.Location = New System.Drawing.Point(108, 136)
        Me._Edit_LCD_ComboA_3.Name = "_Edit_LCD_ComboA_3"
        Me._Edit_LCD_ComboA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_ComboA_3.Size = New System.Drawing.Size(105, 22)
        Me._Edit_LCD_ComboA_3.TabIndex = 453
        '
        '_Edit_LCD_Combo_1
        '
        Me._Edit_LCD_Combo_1.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_Combo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_Combo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_Combo_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_Combo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_Combo_1.Location = New System.Drawing.Point(224, 64)
        Me._Edit_LCD_Combo_1.Name = "_Edit_LCD_Combo_1"
        Me._Edit_LCD_Combo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_Combo_1.Size = New System.Drawing.Size(309, 22)
        Me._Edit_LCD_Combo_1.TabIndex = 452
        '
        '_Edit_LCD_Combo_2
        '
        Me._Edit_LCD_Combo_2.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_Combo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_Combo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_Combo_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_Combo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_Combo_2.Location = New System.Drawing.Point(224, 100)
        Me._Edit_LCD_Combo_2.Name = "_Edit_LCD_Combo_2"
        Me._Edit_LCD_Combo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_Combo_2.Size = New System.Drawing.Size(309, 22)
        Me._Edit_LCD_Combo_2.TabIndex = 451
        '
        '_Edit_LCD_Combo_3
        '
        Me._Edit_LCD_Combo_3.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_LCD_Combo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_LCD_Combo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_LCD_Combo_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_LCD_Combo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_LCD_Combo_3.Location = New System.Drawing.Point(224, 136)
        Me._Edit_LCD_Combo_3.Name = "_Edit_LCD_Combo_3"
        Me._Edit_LCD_Combo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_LCD_Combo_3.Size = New System.Drawing.Size(309, 22)
        Me._Edit_LCD_Combo_3.TabIndex = 450
        '
        '_Label25_0
        '
        Me._Label25_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label25_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label25_0.Location = New System.Drawing.Point(56, 28)
        Me._Label25_0.Name = "_Label25_0"
        Me._Label25_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_0.Size = New System.Drawing.Size(21, 29)
        Me._Label25_0.TabIndex = 461
        Me._Label25_0.Text = "1"
        '
        '_Label25_1
        '
        Me._Label25_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label25_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label25_1.Location = New System.Drawing.Point(56, 60)
        Me._Label25_1.Name = "_Label25_1"
        Me._Label25_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_1.Size = New System.Drawing.Size(21, 29)
        Me._Label25_1.TabIndex = 460
        Me._Label25_1.Text = "2"
        '
        '_Label25_2
        '
        Me._Label25_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label25_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label25_2.Location = New System.Drawing.Point(56, 92)
        Me._Label25_2.Name = "_Label25_2"
        Me._Label25_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_2.Size = New System.Drawing.Size(21, 29)
        Me._Label25_2.TabIndex = 459
        Me._Label25_2.Text = "3"
        '
        '_Label25_3
        '
        Me._Label25_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label25_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label25_3.Location = New System.Drawing.Point(56, 128)
        Me._Label25_3.Name = "_Label25_3"
        Me._Label25_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_3.Size = New System.Drawing.Size(21, 29)
        Me._Label25_3.TabIndex = 458
        Me._Label25_3.Text = "4"
        '
        'Insert_Command
        '
        Me.Insert_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Insert_Command.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insert_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Insert_Command.Location = New System.Drawing.Point(174, 217)
        Me.Insert_Command.Name = "Insert_Command"
        Me.Insert_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Insert_Command.Size = New System.Drawing.Size(285, 25)
        Me.Insert_Command.TabIndex = 450
        Me.Insert_Command.Text = "Text insert card creator"
        Me.Insert_Command.UseVisualStyleBackColor = False
        '
        'Frm_LEDS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 276)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_LEDS"
        Me.Text = "Frm_LEDS"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_20.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_20 As System.Windows.Forms.GroupBox
    Public WithEvents _Edit_LCD_ComboA_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_Combo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_ComboA_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_ComboA_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_ComboA_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_Combo_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_Combo_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_LCD_Combo_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Label25_0 As System.Windows.Forms.Label
    Public WithEvents _Label25_1 As System.Windows.Forms.Label
    Public WithEvents _Label25_2 As System.Windows.Forms.Label
    Public WithEvents _Label25_3 As System.Windows.Forms.Label
    Public WithEvents Insert_Command As System.Windows.Forms.Button
End Class
