<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LedsInsert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_LedsInsert))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.PictureInsert = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Font_Command = New System.Windows.Forms.Button
        Me.BackColor_Command = New System.Windows.Forms.Button
        Me.Default_Command = New System.Windows.Forms.Button
        Me.LED1 = New System.Windows.Forms.TextBox
        Me.LED2 = New System.Windows.Forms.TextBox
        Me.LED3 = New System.Windows.Forms.TextBox
        Me.LED4 = New System.Windows.Forms.TextBox
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FileLoad_Text = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Load_Command = New System.Windows.Forms.Button
        Me.Save_Command = New System.Windows.Forms.Button
        Me.Print_Command = New System.Windows.Forms.Button
        Me.Exit_Command = New System.Windows.Forms.Button
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage2.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureInsert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.NumericUpDown2)
        Me._SSTab1_TabPage2.Controls.Add(Me.PictureInsert)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label5)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label6)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(353, 300)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = " Logo Insert "
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(117, 214)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(81, 21)
        Me.NumericUpDown2.TabIndex = 25
        '
        'PictureInsert
        '
        Me.PictureInsert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureInsert.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureInsert.Image = CType(resources.GetObject("PictureInsert.Image"), System.Drawing.Image)
        Me.PictureInsert.Location = New System.Drawing.Point(3, 30)
        Me.PictureInsert.Name = "PictureInsert"
        Me.PictureInsert.Size = New System.Drawing.Size(340, 41)
        Me.PictureInsert.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureInsert.TabIndex = 0
        Me.PictureInsert.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(104, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(111, 15)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "print the number"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(333, 69)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.NumericUpDown1)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label4)
        Me._SSTab1_TabPage1.Controls.Add(Me.Font_Command)
        Me._SSTab1_TabPage1.Controls.Add(Me.BackColor_Command)
        Me._SSTab1_TabPage1.Controls.Add(Me.Default_Command)
        Me._SSTab1_TabPage1.Controls.Add(Me.LED1)
        Me._SSTab1_TabPage1.Controls.Add(Me.LED2)
        Me._SSTab1_TabPage1.Controls.Add(Me.LED3)
        Me._SSTab1_TabPage1.Controls.Add(Me.LED4)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(353, 300)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Text Insert"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(55, 247)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDown1.TabIndex = 26
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(42, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(103, 15)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "print the number"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Font_Command
        '
        Me.Font_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Font_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font_Command.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Font_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Font_Command.Image = CType(resources.GetObject("Font_Command.Image"), System.Drawing.Image)
        Me.Font_Command.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Font_Command.Location = New System.Drawing.Point(55, 44)
        Me.Font_Command.Name = "Font_Command"
        Me.Font_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Font_Command.Size = New System.Drawing.Size(78, 61)
        Me.Font_Command.TabIndex = 11
        Me.Font_Command.Text = "Font"
        Me.Font_Command.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Font_Command.UseVisualStyleBackColor = False
        '
        'BackColor_Command
        '
        Me.BackColor_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackColor_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackColor_Command.Font = New System.Drawing.Font("Monotype Corsiva", 10.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackColor_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackColor_Command.Image = CType(resources.GetObject("BackColor_Command.Image"), System.Drawing.Image)
        Me.BackColor_Command.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackColor_Command.Location = New System.Drawing.Point(55, 120)
        Me.BackColor_Command.Name = "BackColor_Command"
        Me.BackColor_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackColor_Command.Size = New System.Drawing.Size(78, 61)
        Me.BackColor_Command.TabIndex = 12
        Me.BackColor_Command.Text = "Back Color"
        Me.BackColor_Command.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BackColor_Command.UseVisualStyleBackColor = False
        '
        'Default_Command
        '
        Me.Default_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Default_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Default_Command.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Default_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Default_Command.Location = New System.Drawing.Point(175, 230)
        Me.Default_Command.Name = "Default_Command"
        Me.Default_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Default_Command.Size = New System.Drawing.Size(151, 49)
        Me.Default_Command.TabIndex = 13
        Me.Default_Command.Text = "      Default        font and colours"
        Me.Default_Command.UseVisualStyleBackColor = False
        '
        'LED1
        '
        Me.LED1.AcceptsReturn = True
        Me.LED1.BackColor = System.Drawing.Color.Black
        Me.LED1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LED1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED1.ForeColor = System.Drawing.SystemColors.Window
        Me.LED1.Location = New System.Drawing.Point(183, 46)
        Me.LED1.MaxLength = 0
        Me.LED1.Name = "LED1"
        Me.LED1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LED1.Size = New System.Drawing.Size(140, 22)
        Me.LED1.TabIndex = 14
        '
        'LED2
        '
        Me.LED2.AcceptsReturn = True
        Me.LED2.BackColor = System.Drawing.Color.Black
        Me.LED2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LED2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED2.ForeColor = System.Drawing.SystemColors.Window
        Me.LED2.Location = New System.Drawing.Point(183, 81)
        Me.LED2.MaxLength = 0
        Me.LED2.Name = "LED2"
        Me.LED2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LED2.Size = New System.Drawing.Size(140, 22)
        Me.LED2.TabIndex = 15
        '
        'LED3
        '
        Me.LED3.AcceptsReturn = True
        Me.LED3.BackColor = System.Drawing.Color.Black
        Me.LED3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LED3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED3.ForeColor = System.Drawing.SystemColors.Window
        Me.LED3.Location = New System.Drawing.Point(183, 116)
        Me.LED3.MaxLength = 0
        Me.LED3.Name = "LED3"
        Me.LED3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LED3.Size = New System.Drawing.Size(140, 22)
        Me.LED3.TabIndex = 16
        '
        'LED4
        '
        Me.LED4.AcceptsReturn = True
        Me.LED4.BackColor = System.Drawing.Color.Black
        Me.LED4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LED4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LED4.ForeColor = System.Drawing.SystemColors.Window
        Me.LED4.Location = New System.Drawing.Point(183, 151)
        Me.LED4.MaxLength = 0
        Me.LED4.Name = "LED4"
        Me.LED4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LED4.Size = New System.Drawing.Size(140, 22)
        Me.LED4.TabIndex = 17
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Load_Command)
        Me._SSTab1_TabPage0.Controls.Add(Me.Save_Command)
        Me._SSTab1_TabPage0.Controls.Add(Me.Print_Command)
        Me._SSTab1_TabPage0.Controls.Add(Me.Exit_Command)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(353, 300)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Insert Manager"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FileLoad_Text)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(329, 76)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'FileLoad_Text
        '
        Me.FileLoad_Text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileLoad_Text.ForeColor = System.Drawing.Color.Chocolate
        Me.FileLoad_Text.Location = New System.Drawing.Point(6, 36)
        Me.FileLoad_Text.Name = "FileLoad_Text"
        Me.FileLoad_Text.Size = New System.Drawing.Size(317, 20)
        Me.FileLoad_Text.TabIndex = 13
        Me.FileLoad_Text.Text = "None"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(76, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "File loaded:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Load_Command
        '
        Me.Load_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Load_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Load_Command.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_Command.Location = New System.Drawing.Point(53, 92)
        Me.Load_Command.Name = "Load_Command"
        Me.Load_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Load_Command.Size = New System.Drawing.Size(121, 91)
        Me.Load_Command.TabIndex = 3
        Me.Load_Command.Text = "Load Insert"
        Me.Load_Command.UseVisualStyleBackColor = False
        '
        'Save_Command
        '
        Me.Save_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Save_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Save_Command.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Save_Command.Location = New System.Drawing.Point(183, 92)
        Me.Save_Command.Name = "Save_Command"
        Me.Save_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Save_Command.Size = New System.Drawing.Size(121, 91)
        Me.Save_Command.TabIndex = 4
        Me.Save_Command.Text = "Save Insert"
        Me.Save_Command.UseVisualStyleBackColor = False
        '
        'Print_Command
        '
        Me.Print_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Print_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Print_Command.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Print_Command.Location = New System.Drawing.Point(53, 193)
        Me.Print_Command.Name = "Print_Command"
        Me.Print_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Print_Command.Size = New System.Drawing.Size(121, 91)
        Me.Print_Command.TabIndex = 5
        Me.Print_Command.Text = "Print Insert"
        Me.Print_Command.UseVisualStyleBackColor = False
        '
        'Exit_Command
        '
        Me.Exit_Command.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Exit_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.Exit_Command.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Exit_Command.Location = New System.Drawing.Point(183, 192)
        Me.Exit_Command.Name = "Exit_Command"
        Me.Exit_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Exit_Command.Size = New System.Drawing.Size(121, 91)
        Me.Exit_Command.TabIndex = 6
        Me.Exit_Command.Text = "Exit Program"
        Me.Exit_Command.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SSTab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(3, 3)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 2
        Me.SSTab1.Size = New System.Drawing.Size(361, 326)
        Me.SSTab1.TabIndex = 1
        '
        'Frm_LedsInsert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 328)
        Me.Controls.Add(Me.SSTab1)
        Me.MaximizeBox = False
        Me.Name = "Frm_LedsInsert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Leds Insert"
        Me._SSTab1_TabPage2.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureInsert, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Public WithEvents PictureInsert As System.Windows.Forms.PictureBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Font_Command As System.Windows.Forms.Button
    Public WithEvents BackColor_Command As System.Windows.Forms.Button
    Public WithEvents Default_Command As System.Windows.Forms.Button
    Friend WithEvents LED1 As System.Windows.Forms.TextBox
    Friend WithEvents LED2 As System.Windows.Forms.TextBox
    Friend WithEvents LED3 As System.Windows.Forms.TextBox
    Friend WithEvents LED4 As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FileLoad_Text As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Load_Command As System.Windows.Forms.Button
    Public WithEvents Save_Command As System.Windows.Forms.Button
    Public WithEvents Print_Command As System.Windows.Forms.Button
    Public WithEvents Exit_Command As System.Windows.Forms.Button
    Friend WithEvents SSTab1 As System.Windows.Forms.TabControl
End Class
