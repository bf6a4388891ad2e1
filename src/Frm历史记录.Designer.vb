<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm历史记录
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReadEvent_Command = New System.Windows.Forms.Button
        Me.ClearLog_Command = New System.Windows.Forms.Button
        Me.PrintEvent_Command = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.ReadEvent_Command)
        Me.Panel1.Controls.Add(Me.ClearLog_Command)
        Me.Panel1.Controls.Add(Me.PrintEvent_Command)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(605, 442)
        Me.Panel1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(489, 439)
        Me.DataGridView1.TabIndex = 700
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Num"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 48
        '
        'Column2
        '
        Me.Column2.HeaderText = "Event"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "Date"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "Time"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'ReadEvent_Command
        '
        Me.ReadEvent_Command.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ReadEvent_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReadEvent_Command.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ReadEvent_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReadEvent_Command.Location = New System.Drawing.Point(510, 93)
        Me.ReadEvent_Command.Name = "ReadEvent_Command"
        Me.ReadEvent_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReadEvent_Command.Size = New System.Drawing.Size(83, 53)
        Me.ReadEvent_Command.TabIndex = 697
        Me.ReadEvent_Command.Text = " Read Event log"
        Me.ReadEvent_Command.UseVisualStyleBackColor = False
        '
        'ClearLog_Command
        '
        Me.ClearLog_Command.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ClearLog_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearLog_Command.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ClearLog_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearLog_Command.Location = New System.Drawing.Point(510, 192)
        Me.ClearLog_Command.Name = "ClearLog_Command"
        Me.ClearLog_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearLog_Command.Size = New System.Drawing.Size(85, 51)
        Me.ClearLog_Command.TabIndex = 699
        Me.ClearLog_Command.Text = "Clearance log"
        Me.ClearLog_Command.UseVisualStyleBackColor = False
        '
        'PrintEvent_Command
        '
        Me.PrintEvent_Command.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PrintEvent_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintEvent_Command.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PrintEvent_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintEvent_Command.Location = New System.Drawing.Point(508, 285)
        Me.PrintEvent_Command.Name = "PrintEvent_Command"
        Me.PrintEvent_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintEvent_Command.Size = New System.Drawing.Size(85, 51)
        Me.PrintEvent_Command.TabIndex = 698
        Me.PrintEvent_Command.Text = " Print Event log"
        Me.PrintEvent_Command.UseVisualStyleBackColor = False
        Me.PrintEvent_Command.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Frm历史记录
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 466)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm历史记录"
        Me.Text = "历史纪录"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents ClearLog_Command As System.Windows.Forms.Button
    Public WithEvents PrintEvent_Command As System.Windows.Forms.Button
    Public WithEvents ReadEvent_Command As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
