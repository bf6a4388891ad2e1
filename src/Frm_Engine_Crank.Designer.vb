<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine_Crank
    Inherits System.Windows.Forms.Form
#Region "Windows Form 设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub
    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  请不要
    '使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Frame2_42 = New System.Windows.Forms.GroupBox()
        Me.hide_Check_18 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Gen_OPDis = New System.Windows.Forms.HScrollBar()
        Me.Label2_70 = New System.Windows.Forms.Label()
        Me.Gen_OPDis_label = New System.Windows.Forms.Label()
        Me.hide_Check_17 = New System.Windows.Forms.CheckBox()
        Me.Frame2_41 = New System.Windows.Forms.GroupBox()
        Me.Gen_FDis = New System.Windows.Forms.HScrollBar()
        Me.Label2_69 = New System.Windows.Forms.Label()
        Me.Gen_FDis_Label = New System.Windows.Forms.Label()
        Me.Frame2_107 = New System.Windows.Forms.GroupBox()
        Me.Gen_MagDis = New System.Windows.Forms.HScrollBar()
        Me.Gen_MagDis_label = New System.Windows.Forms.Label()
        Me.Label2_121 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Frame2_42.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Frame2_41.SuspendLayout()
        Me.Frame2_107.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Frame2_42)
        Me.Panel1.Controls.Add(Me.Frame2_41)
        Me.Panel1.Controls.Add(Me.Frame2_107)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(255, 277)
        Me.Panel1.TabIndex = 0
        '
        'Frame2_42
        '
        Me.Frame2_42.Controls.Add(Me.hide_Check_18)
        Me.Frame2_42.Controls.Add(Me.Panel2)
        Me.Frame2_42.Controls.Add(Me.hide_Check_17)
        Me.Frame2_42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_42.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_42.Location = New System.Drawing.Point(3, 177)
        Me.Frame2_42.Name = "Frame2_42"
        Me.Frame2_42.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_42.Size = New System.Drawing.Size(249, 97)
        Me.Frame2_42.TabIndex = 617
        Me.Frame2_42.TabStop = False
        '
        'hide_Check_18
        '
        Me.hide_Check_18.AutoSize = True
        Me.hide_Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hide_Check_18.Location = New System.Drawing.Point(12, 72)
        Me.hide_Check_18.Name = "hide_Check_18"
        Me.hide_Check_18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hide_Check_18.Size = New System.Drawing.Size(215, 19)
        Me.hide_Check_18.TabIndex = 739
        Me.hide_Check_18.Text = "Check oil pressure prior to starting"
        Me.hide_Check_18.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Gen_OPDis)
        Me.Panel2.Controls.Add(Me.Label2_70)
        Me.Panel2.Controls.Add(Me.Gen_OPDis_label)
        Me.Panel2.Location = New System.Drawing.Point(3, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 55)
        Me.Panel2.TabIndex = 738
        '
        'Gen_OPDis
        '
        Me.Gen_OPDis.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OPDis.LargeChange = 1
        Me.Gen_OPDis.Location = New System.Drawing.Point(9, 19)
        Me.Gen_OPDis.Maximum = 400
        Me.Gen_OPDis.Minimum = 100
        Me.Gen_OPDis.Name = "Gen_OPDis"
        Me.Gen_OPDis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OPDis.Size = New System.Drawing.Size(225, 17)
        Me.Gen_OPDis.TabIndex = 259
        Me.Gen_OPDis.TabStop = True
        Me.Gen_OPDis.Value = 200
        '
        'Label2_70
        '
        Me.Label2_70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_70.Location = New System.Drawing.Point(28, 38)
        Me.Label2_70.Name = "Label2_70"
        Me.Label2_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_70.Size = New System.Drawing.Size(197, 13)
        Me.Label2_70.TabIndex = 262
        Me.Label2_70.Text = "Crank disconnect on oil press."
        Me.Label2_70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_OPDis_label
        '
        Me.Gen_OPDis_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_OPDis_label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gen_OPDis_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_OPDis_label.Location = New System.Drawing.Point(16, 2)
        Me.Gen_OPDis_label.Name = "Gen_OPDis_label"
        Me.Gen_OPDis_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_OPDis_label.Size = New System.Drawing.Size(219, 17)
        Me.Gen_OPDis_label.TabIndex = 261
        Me.Gen_OPDis_label.Text = "200kPa"
        Me.Gen_OPDis_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'hide_Check_17
        '
        Me.hide_Check_17.AutoSize = True
        Me.hide_Check_17.Checked = True
        Me.hide_Check_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.hide_Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.hide_Check_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hide_Check_17.ForeColor = System.Drawing.Color.Blue
        Me.hide_Check_17.Location = New System.Drawing.Point(6, 0)
        Me.hide_Check_17.Name = "hide_Check_17"
        Me.hide_Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hide_Check_17.Size = New System.Drawing.Size(208, 19)
        Me.hide_Check_17.TabIndex = 737
        Me.hide_Check_17.Text = "Crank disconnect on oil pressure"
        Me.hide_Check_17.UseVisualStyleBackColor = False
        '
        'Frame2_41
        '
        Me.Frame2_41.Controls.Add(Me.Gen_FDis)
        Me.Frame2_41.Controls.Add(Me.Label2_69)
        Me.Frame2_41.Controls.Add(Me.Gen_FDis_Label)
        Me.Frame2_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_41.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_41.Location = New System.Drawing.Point(3, 3)
        Me.Frame2_41.Name = "Frame2_41"
        Me.Frame2_41.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_41.Size = New System.Drawing.Size(249, 81)
        Me.Frame2_41.TabIndex = 618
        Me.Frame2_41.TabStop = False
        Me.Frame2_41.Text = "Generator freqwency"
        '
        'Gen_FDis
        '
        Me.Gen_FDis.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_FDis.LargeChange = 1
        Me.Gen_FDis.Location = New System.Drawing.Point(12, 32)
        Me.Gen_FDis.Maximum = 400
        Me.Gen_FDis.Name = "Gen_FDis"
        Me.Gen_FDis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_FDis.Size = New System.Drawing.Size(229, 17)
        Me.Gen_FDis.TabIndex = 265
        Me.Gen_FDis.TabStop = True
        '
        'Label2_69
        '
        Me.Label2_69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_69.Location = New System.Drawing.Point(30, 56)
        Me.Label2_69.Name = "Label2_69"
        Me.Label2_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_69.Size = New System.Drawing.Size(197, 17)
        Me.Label2_69.TabIndex = 267
        Me.Label2_69.Text = "Crank disconnect on gen freq."
        Me.Label2_69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Gen_FDis_Label
        '
        Me.Gen_FDis_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_FDis_Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gen_FDis_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_FDis_Label.Location = New System.Drawing.Point(82, 16)
        Me.Gen_FDis_Label.Name = "Gen_FDis_Label"
        Me.Gen_FDis_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_FDis_Label.Size = New System.Drawing.Size(89, 13)
        Me.Gen_FDis_Label.TabIndex = 266
        Me.Gen_FDis_Label.Text = "0"
        Me.Gen_FDis_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame2_107
        '
        Me.Frame2_107.Controls.Add(Me.Gen_MagDis)
        Me.Frame2_107.Controls.Add(Me.Gen_MagDis_label)
        Me.Frame2_107.Controls.Add(Me.Label2_121)
        Me.Frame2_107.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_107.ForeColor = System.Drawing.Color.Blue
        Me.Frame2_107.Location = New System.Drawing.Point(3, 90)
        Me.Frame2_107.Name = "Frame2_107"
        Me.Frame2_107.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_107.Size = New System.Drawing.Size(249, 81)
        Me.Frame2_107.TabIndex = 619
        Me.Frame2_107.TabStop = False
        Me.Frame2_107.Text = "Magnetic pickup"
        Me.Frame2_107.Visible = False
        '
        'Gen_MagDis
        '
        Me.Gen_MagDis.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_MagDis.LargeChange = 1
        Me.Gen_MagDis.Location = New System.Drawing.Point(12, 32)
        Me.Gen_MagDis.Maximum = 3000
        Me.Gen_MagDis.Name = "Gen_MagDis"
        Me.Gen_MagDis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_MagDis.Size = New System.Drawing.Size(229, 17)
        Me.Gen_MagDis.TabIndex = 617
        Me.Gen_MagDis.TabStop = True
        '
        'Gen_MagDis_label
        '
        Me.Gen_MagDis_label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gen_MagDis_label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gen_MagDis_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gen_MagDis_label.Location = New System.Drawing.Point(82, 16)
        Me.Gen_MagDis_label.Name = "Gen_MagDis_label"
        Me.Gen_MagDis_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gen_MagDis_label.Size = New System.Drawing.Size(89, 13)
        Me.Gen_MagDis_label.TabIndex = 619
        Me.Gen_MagDis_label.Text = "0"
        Me.Gen_MagDis_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2_121
        '
        Me.Label2_121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_121.Location = New System.Drawing.Point(38, 56)
        Me.Label2_121.Name = "Label2_121"
        Me.Label2_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_121.Size = New System.Drawing.Size(187, 17)
        Me.Label2_121.TabIndex = 618
        Me.Label2_121.Text = "Crank disconnect on mag.pickup"
        Me.Label2_121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_Engine_Crank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(279, 306)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Engine_Crank"
        Me.Text = "Frm_Engine_Crank"
        Me.Panel1.ResumeLayout(False)
        Me.Frame2_42.ResumeLayout(False)
        Me.Frame2_42.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Frame2_41.ResumeLayout(False)
        Me.Frame2_107.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Frame2_42 As System.Windows.Forms.GroupBox
    Public WithEvents hide_Check_17 As System.Windows.Forms.CheckBox
    Public WithEvents Gen_OPDis As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_70 As System.Windows.Forms.Label
    Public WithEvents Gen_OPDis_label As System.Windows.Forms.Label
    Public WithEvents Frame2_41 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_FDis As System.Windows.Forms.HScrollBar
    Public WithEvents Label2_69 As System.Windows.Forms.Label
    Public WithEvents Gen_FDis_Label As System.Windows.Forms.Label
    Public WithEvents Frame2_107 As System.Windows.Forms.GroupBox
    Public WithEvents Gen_MagDis As System.Windows.Forms.HScrollBar
    Public WithEvents Gen_MagDis_label As System.Windows.Forms.Label
    Public WithEvents Label2_121 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents hide_Check_18 As System.Windows.Forms.CheckBox
#End Region
End Class
