<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Out_Relay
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
        Me._Frame2_19 = New System.Windows.Forms.GroupBox
        Me._Edit_Out_ComboA_3 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_Combo_3 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_Combo_4 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_ComboA_4 = New System.Windows.Forms.ComboBox
        Me._Label2_25 = New System.Windows.Forms.Label
        Me._Label21_6 = New System.Windows.Forms.Label
        Me._Label21_1 = New System.Windows.Forms.Label
        Me._Label2_15 = New System.Windows.Forms.Label
        Me._Label2_17 = New System.Windows.Forms.Label
        Me._Frame2_18 = New System.Windows.Forms.GroupBox
        Me._Edit_Out_Combo_2 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_Combo_1 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_Combo_0 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_ComboA_2 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_ComboA_1 = New System.Windows.Forms.ComboBox
        Me._Edit_Out_ComboA_0 = New System.Windows.Forms.ComboBox
        Me._Label21_7 = New System.Windows.Forms.Label
        Me._Label21_8 = New System.Windows.Forms.Label
        Me._Label21_9 = New System.Windows.Forms.Label
        Me._Label2_14 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me._Frame2_19.SuspendLayout()
        Me._Frame2_18.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me._Frame2_19)
        Me.Panel1.Controls.Add(Me._Frame2_18)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(571, 310)
        Me.Panel1.TabIndex = 0
        '
        '_Frame2_19
        '
        Me._Frame2_19.Controls.Add(Me._Edit_Out_ComboA_3)
        Me._Frame2_19.Controls.Add(Me._Edit_Out_Combo_3)
        Me._Frame2_19.Controls.Add(Me._Edit_Out_Combo_4)
        Me._Frame2_19.Controls.Add(Me._Edit_Out_ComboA_4)
        Me._Frame2_19.Controls.Add(Me._Label2_25)
        Me._Frame2_19.Controls.Add(Me._Label21_6)
        Me._Frame2_19.Controls.Add(Me._Label21_1)
        Me._Frame2_19.Controls.Add(Me._Label2_15)
        Me._Frame2_19.Controls.Add(Me._Label2_17)
        Me._Frame2_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_19.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_19.Location = New System.Drawing.Point(3, 166)
        Me._Frame2_19.Name = "_Frame2_19"
        Me._Frame2_19.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_19.Size = New System.Drawing.Size(565, 141)
        Me._Frame2_19.TabIndex = 218
        Me._Frame2_19.TabStop = False
        Me._Frame2_19.Text = "Module relay outputs ( volts free )"
        '
        '_Edit_Out_ComboA_3
        '
        Me._Edit_Out_ComboA_3.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_ComboA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_ComboA_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_ComboA_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_ComboA_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_ComboA_3.Location = New System.Drawing.Point(132, 36)
        Me._Edit_Out_ComboA_3.Name = "_Edit_Out_ComboA_3"
        Me._Edit_Out_ComboA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_ComboA_3.Size = New System.Drawing.Size(101, 22)
        Me._Edit_Out_ComboA_3.TabIndex = 756
        '
        '_Edit_Out_Combo_3
        '
        Me._Edit_Out_Combo_3.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_Combo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_Combo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_Combo_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_Combo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_Combo_3.Location = New System.Drawing.Point(244, 36)
        Me._Edit_Out_Combo_3.Name = "_Edit_Out_Combo_3"
        Me._Edit_Out_Combo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_Combo_3.Size = New System.Drawing.Size(241, 22)
        Me._Edit_Out_Combo_3.TabIndex = 755
        '
        '_Edit_Out_Combo_4
        '
        Me._Edit_Out_Combo_4.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_Combo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_Combo_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_Combo_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_Combo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_Combo_4.Location = New System.Drawing.Point(244, 72)
        Me._Edit_Out_Combo_4.Name = "_Edit_Out_Combo_4"
        Me._Edit_Out_Combo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_Combo_4.Size = New System.Drawing.Size(241, 22)
        Me._Edit_Out_Combo_4.TabIndex = 219
        '
        '_Edit_Out_ComboA_4
        '
        Me._Edit_Out_ComboA_4.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_ComboA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_ComboA_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_ComboA_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_ComboA_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_ComboA_4.Location = New System.Drawing.Point(132, 72)
        Me._Edit_Out_ComboA_4.Name = "_Edit_Out_ComboA_4"
        Me._Edit_Out_ComboA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_ComboA_4.Size = New System.Drawing.Size(101, 22)
        Me._Edit_Out_ComboA_4.TabIndex = 217
        '
        '_Label2_25
        '
        Me._Label2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_25.ForeColor = System.Drawing.Color.Blue
        Me._Label2_25.Location = New System.Drawing.Point(16, 32)
        Me._Label2_25.Name = "_Label2_25"
        Me._Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_25.Size = New System.Drawing.Size(62, 33)
        Me._Label2_25.TabIndex = 758
        Me._Label2_25.Text = "Normally     open"
        Me._Label2_25.Visible = False
        '
        '_Label21_6
        '
        Me._Label21_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label21_6.Location = New System.Drawing.Point(84, 32)
        Me._Label21_6.Name = "_Label21_6"
        Me._Label21_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_6.Size = New System.Drawing.Size(25, 33)
        Me._Label21_6.TabIndex = 757
        Me._Label21_6.Text = "4"
        '
        '_Label21_1
        '
        Me._Label21_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label21_1.Location = New System.Drawing.Point(84, 70)
        Me._Label21_1.Name = "_Label21_1"
        Me._Label21_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_1.Size = New System.Drawing.Size(25, 33)
        Me._Label21_1.TabIndex = 625
        Me._Label21_1.Text = "5"
        '
        '_Label2_15
        '
        Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_15.ForeColor = System.Drawing.Color.Blue
        Me._Label2_15.Location = New System.Drawing.Point(14, 74)
        Me._Label2_15.Name = "_Label2_15"
        Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_15.Size = New System.Drawing.Size(64, 38)
        Me._Label2_15.TabIndex = 223
        Me._Label2_15.Text = "Normally     open"
        Me._Label2_15.Visible = False
        '
        '_Label2_17
        '
        Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_17.ForeColor = System.Drawing.Color.Blue
        Me._Label2_17.Location = New System.Drawing.Point(119, 107)
        Me._Label2_17.Name = "_Label2_17"
        Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_17.Size = New System.Drawing.Size(369, 21)
        Me._Label2_17.TabIndex = 221
        Me._Label2_17.Text = "Relay outputs 4-6 are volts free relays rated at 250V AC at 16A"
        Me._Label2_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Frame2_18
        '
        Me._Frame2_18.Controls.Add(Me._Edit_Out_Combo_2)
        Me._Frame2_18.Controls.Add(Me._Edit_Out_Combo_1)
        Me._Frame2_18.Controls.Add(Me._Edit_Out_Combo_0)
        Me._Frame2_18.Controls.Add(Me._Edit_Out_ComboA_2)
        Me._Frame2_18.Controls.Add(Me._Edit_Out_ComboA_1)
        Me._Frame2_18.Controls.Add(Me._Edit_Out_ComboA_0)
        Me._Frame2_18.Controls.Add(Me._Label21_7)
        Me._Frame2_18.Controls.Add(Me._Label21_8)
        Me._Frame2_18.Controls.Add(Me._Label21_9)
        Me._Frame2_18.Controls.Add(Me._Label2_14)
        Me._Frame2_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame2_18.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_18.Location = New System.Drawing.Point(3, 3)
        Me._Frame2_18.Name = "_Frame2_18"
        Me._Frame2_18.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_18.Size = New System.Drawing.Size(565, 157)
        Me._Frame2_18.TabIndex = 217
        Me._Frame2_18.TabStop = False
        Me._Frame2_18.Text = "Module relay outputs ( DC  supply out )"
        '
        '_Edit_Out_Combo_2
        '
        Me._Edit_Out_Combo_2.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_Combo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_Combo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_Combo_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_Combo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_Combo_2.Location = New System.Drawing.Point(244, 98)
        Me._Edit_Out_Combo_2.Name = "_Edit_Out_Combo_2"
        Me._Edit_Out_Combo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_Combo_2.Size = New System.Drawing.Size(241, 22)
        Me._Edit_Out_Combo_2.TabIndex = 211
        '
        '_Edit_Out_Combo_1
        '
        Me._Edit_Out_Combo_1.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_Combo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_Combo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_Combo_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_Combo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_Combo_1.Location = New System.Drawing.Point(244, 62)
        Me._Edit_Out_Combo_1.Name = "_Edit_Out_Combo_1"
        Me._Edit_Out_Combo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_Combo_1.Size = New System.Drawing.Size(241, 22)
        Me._Edit_Out_Combo_1.TabIndex = 210
        '
        '_Edit_Out_Combo_0
        '
        Me._Edit_Out_Combo_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_Combo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_Combo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_Combo_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_Combo_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_Combo_0.FormatString = "###"
        Me._Edit_Out_Combo_0.FormattingEnabled = True
        Me._Edit_Out_Combo_0.Location = New System.Drawing.Point(244, 28)
        Me._Edit_Out_Combo_0.Name = "_Edit_Out_Combo_0"
        Me._Edit_Out_Combo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_Combo_0.Size = New System.Drawing.Size(241, 22)
        Me._Edit_Out_Combo_0.TabIndex = 209
        '
        '_Edit_Out_ComboA_2
        '
        Me._Edit_Out_ComboA_2.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_ComboA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_ComboA_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_ComboA_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_ComboA_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_ComboA_2.Location = New System.Drawing.Point(132, 98)
        Me._Edit_Out_ComboA_2.Name = "_Edit_Out_ComboA_2"
        Me._Edit_Out_ComboA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_ComboA_2.Size = New System.Drawing.Size(101, 22)
        Me._Edit_Out_ComboA_2.TabIndex = 208
        '
        '_Edit_Out_ComboA_1
        '
        Me._Edit_Out_ComboA_1.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_ComboA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_ComboA_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_ComboA_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_ComboA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_ComboA_1.Location = New System.Drawing.Point(132, 62)
        Me._Edit_Out_ComboA_1.Name = "_Edit_Out_ComboA_1"
        Me._Edit_Out_ComboA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_ComboA_1.Size = New System.Drawing.Size(101, 22)
        Me._Edit_Out_ComboA_1.TabIndex = 207
        '
        '_Edit_Out_ComboA_0
        '
        Me._Edit_Out_ComboA_0.BackColor = System.Drawing.SystemColors.Window
        Me._Edit_Out_ComboA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Edit_Out_ComboA_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._Edit_Out_ComboA_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Edit_Out_ComboA_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Edit_Out_ComboA_0.Location = New System.Drawing.Point(132, 28)
        Me._Edit_Out_ComboA_0.Name = "_Edit_Out_ComboA_0"
        Me._Edit_Out_ComboA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Edit_Out_ComboA_0.Size = New System.Drawing.Size(101, 22)
        Me._Edit_Out_ComboA_0.TabIndex = 206
        '
        '_Label21_7
        '
        Me._Label21_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label21_7.Location = New System.Drawing.Point(84, 96)
        Me._Label21_7.Name = "_Label21_7"
        Me._Label21_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_7.Size = New System.Drawing.Size(25, 33)
        Me._Label21_7.TabIndex = 215
        Me._Label21_7.Text = "3"
        '
        '_Label21_8
        '
        Me._Label21_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label21_8.Location = New System.Drawing.Point(84, 60)
        Me._Label21_8.Name = "_Label21_8"
        Me._Label21_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_8.Size = New System.Drawing.Size(25, 33)
        Me._Label21_8.TabIndex = 214
        Me._Label21_8.Text = "2"
        '
        '_Label21_9
        '
        Me._Label21_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label21_9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label21_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label21_9.Location = New System.Drawing.Point(84, 24)
        Me._Label21_9.Name = "_Label21_9"
        Me._Label21_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label21_9.Size = New System.Drawing.Size(25, 33)
        Me._Label21_9.TabIndex = 213
        Me._Label21_9.Text = "1"
        '
        '_Label2_14
        '
        Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_14.ForeColor = System.Drawing.Color.Blue
        Me._Label2_14.Location = New System.Drawing.Point(112, 128)
        Me._Label2_14.Name = "_Label2_14"
        Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_14.Size = New System.Drawing.Size(349, 17)
        Me._Label2_14.TabIndex = 212
        Me._Label2_14.Text = "Relay outputs 1-3 are DC supply out and are rated at 16A"
        Me._Label2_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_Out_Relay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 333)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Out_Relay"
        Me.Text = "Frm_Out_Relay"
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_19.ResumeLayout(False)
        Me._Frame2_18.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Frame2_19 As System.Windows.Forms.GroupBox
    Public WithEvents _Edit_Out_ComboA_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_Combo_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_Combo_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_ComboA_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Label2_25 As System.Windows.Forms.Label
    Public WithEvents _Label21_6 As System.Windows.Forms.Label
    Public WithEvents _Label21_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_15 As System.Windows.Forms.Label
    Public WithEvents _Label2_17 As System.Windows.Forms.Label
    Public WithEvents _Frame2_18 As System.Windows.Forms.GroupBox
    Public WithEvents _Edit_Out_Combo_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_Combo_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_Combo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_ComboA_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_ComboA_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Edit_Out_ComboA_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Label21_7 As System.Windows.Forms.Label
    Public WithEvents _Label21_8 As System.Windows.Forms.Label
    Public WithEvents _Label21_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_14 As System.Windows.Forms.Label
End Class
