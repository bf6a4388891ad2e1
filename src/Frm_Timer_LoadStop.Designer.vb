<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Timer_LoadStop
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me._Load_Timers_HScroll_6 = New System.Windows.Forms.HScrollBar
        Me._Label20_19 = New System.Windows.Forms.Label
        Me._Load_Timers_6 = New System.Windows.Forms.Label
        Me._Label31_6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.Label22 = New System.Windows.Forms.Label
        Me._Start_Timers_HScroll_6 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_2 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_0 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_1 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_3 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_4 = New System.Windows.Forms.HScrollBar
        Me._Load_Timers_HScroll_5 = New System.Windows.Forms.HScrollBar
        Me._Label28_6 = New System.Windows.Forms.Label
        Me._Start_Timers_6 = New System.Windows.Forms.Label
        Me._Label20_6 = New System.Windows.Forms.Label
        Me._Label20_17 = New System.Windows.Forms.Label
        Me._Label20_16 = New System.Windows.Forms.Label
        Me._Label20_18 = New System.Windows.Forms.Label
        Me._Label20_15 = New System.Windows.Forms.Label
        Me._Label20_14 = New System.Windows.Forms.Label
        Me._Label20_13 = New System.Windows.Forms.Label
        Me._Load_Timers_0 = New System.Windows.Forms.Label
        Me._Label31_0 = New System.Windows.Forms.Label
        Me._Load_Timers_1 = New System.Windows.Forms.Label
        Me._Load_Timers_2 = New System.Windows.Forms.Label
        Me._Load_Timers_3 = New System.Windows.Forms.Label
        Me._Load_Timers_4 = New System.Windows.Forms.Label
        Me._Load_Timers_5 = New System.Windows.Forms.Label
        Me._Label31_1 = New System.Windows.Forms.Label
        Me._Label31_2 = New System.Windows.Forms.Label
        Me._Label31_3 = New System.Windows.Forms.Label
        Me._Label31_4 = New System.Windows.Forms.Label
        Me._Label31_5 = New System.Windows.Forms.Label
        Me._Label31_8 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.HScrollBar4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.HScrollBar2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.HScrollBar1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.HScrollBar3)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me._Start_Timers_HScroll_6)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_2)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_0)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_1)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_3)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_4)
        Me.Panel1.Controls.Add(Me._Load_Timers_HScroll_5)
        Me.Panel1.Controls.Add(Me._Label28_6)
        Me.Panel1.Controls.Add(Me._Start_Timers_6)
        Me.Panel1.Controls.Add(Me._Label20_6)
        Me.Panel1.Controls.Add(Me._Label20_17)
        Me.Panel1.Controls.Add(Me._Label20_16)
        Me.Panel1.Controls.Add(Me._Label20_18)
        Me.Panel1.Controls.Add(Me._Label20_15)
        Me.Panel1.Controls.Add(Me._Label20_14)
        Me.Panel1.Controls.Add(Me._Label20_13)
        Me.Panel1.Controls.Add(Me._Load_Timers_0)
        Me.Panel1.Controls.Add(Me._Label31_0)
        Me.Panel1.Controls.Add(Me._Load_Timers_1)
        Me.Panel1.Controls.Add(Me._Load_Timers_2)
        Me.Panel1.Controls.Add(Me._Load_Timers_3)
        Me.Panel1.Controls.Add(Me._Load_Timers_4)
        Me.Panel1.Controls.Add(Me._Load_Timers_5)
        Me.Panel1.Controls.Add(Me._Label31_1)
        Me.Panel1.Controls.Add(Me._Label31_2)
        Me.Panel1.Controls.Add(Me._Label31_3)
        Me.Panel1.Controls.Add(Me._Label31_4)
        Me.Panel1.Controls.Add(Me._Label31_5)
        Me.Panel1.Controls.Add(Me._Label31_8)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 376)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.HScrollBar5)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me._Load_Timers_HScroll_6)
        Me.Panel2.Controls.Add(Me._Label20_19)
        Me.Panel2.Controls.Add(Me._Load_Timers_6)
        Me.Panel2.Controls.Add(Me._Label31_6)
        Me.Panel2.Location = New System.Drawing.Point(0, 319)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(565, 56)
        Me.Panel2.TabIndex = 870
        '
        'HScrollBar5
        '
        Me.HScrollBar5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(209, 27)
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar5.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar5.TabIndex = 866
        Me.HScrollBar5.TabStop = True
        '
        'Label11
        '
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(3, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(125, 17)
        Me.Label11.TabIndex = 869
        Me.Label11.Text = "Mains fail to open"
        '
        'Label12
        '
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(135, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(75, 17)
        Me.Label12.TabIndex = 868
        Me.Label12.Text = "0.0s"
        '
        'Label13
        '
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(517, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 867
        Me.Label13.Text = "10.0s"
        '
        '_Load_Timers_HScroll_6
        '
        Me._Load_Timers_HScroll_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_6.LargeChange = 1
        Me._Load_Timers_HScroll_6.Location = New System.Drawing.Point(209, 1)
        Me._Load_Timers_HScroll_6.Name = "_Load_Timers_HScroll_6"
        Me._Load_Timers_HScroll_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_6.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_6.TabIndex = 667
        Me._Load_Timers_HScroll_6.TabStop = True
        '
        '_Label20_19
        '
        Me._Label20_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_19.Location = New System.Drawing.Point(3, 1)
        Me._Label20_19.Name = "_Label20_19"
        Me._Label20_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_19.Size = New System.Drawing.Size(125, 17)
        Me._Label20_19.TabIndex = 695
        Me._Label20_19.Text = "Mains fail to close"
        '
        '_Load_Timers_6
        '
        Me._Load_Timers_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_6.Location = New System.Drawing.Point(135, 1)
        Me._Load_Timers_6.Name = "_Load_Timers_6"
        Me._Load_Timers_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_6.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_6.TabIndex = 680
        Me._Load_Timers_6.Text = "0.0s"
        '
        '_Label31_6
        '
        Me._Label31_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_6.ForeColor = System.Drawing.Color.Blue
        Me._Label31_6.Location = New System.Drawing.Point(517, 3)
        Me._Label31_6.Name = "_Label31_6"
        Me._Label31_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_6.Size = New System.Drawing.Size(45, 13)
        Me._Label31_6.TabIndex = 674
        Me._Label31_6.Text = "10.0s"
        '
        'Label8
        '
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(517, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(37, 17)
        Me.Label8.TabIndex = 864
        Me.Label8.Text = "5.0s"
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(137, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(71, 17)
        Me.Label9.TabIndex = 865
        Me.Label9.Text = "0.0s"
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(209, 112)
        Me.HScrollBar4.Maximum = 50
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar4.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar4.TabIndex = 863
        Me.HScrollBar4.TabStop = True
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(3, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(125, 17)
        Me.Label10.TabIndex = 862
        Me.Label10.Text = "Breaker trip pulse"
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(517, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(37, 17)
        Me.Label5.TabIndex = 860
        Me.Label5.Text = "5.0s"
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(137, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 861
        Me.Label6.Text = "0.0s"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(209, 88)
        Me.HScrollBar2.Maximum = 50
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar2.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar2.TabIndex = 859
        Me.HScrollBar2.TabStop = True
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(3, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(125, 17)
        Me.Label7.TabIndex = 858
        Me.Label7.Text = "Breaker close pulse"
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(517, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(37, 17)
        Me.Label1.TabIndex = 856
        Me.Label1.Text = "10m"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(137, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 857
        Me.Label2.Text = "0s"
        Me.Label2.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(209, 62)
        Me.HScrollBar1.Maximum = 600
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar1.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar1.TabIndex = 855
        Me.HScrollBar1.TabStop = True
        Me.HScrollBar1.Visible = False
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(3, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(125, 17)
        Me.Label3.TabIndex = 854
        Me.Label3.Text = "Transfer time"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(517, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(37, 17)
        Me.Label4.TabIndex = 852
        Me.Label4.Text = "1h"
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(137, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(69, 17)
        Me.Label14.TabIndex = 853
        Me.Label14.Text = "0s"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(209, 35)
        Me.HScrollBar3.Maximum = 3600
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar3.Size = New System.Drawing.Size(285, 17)
        Me.HScrollBar3.TabIndex = 851
        Me.HScrollBar3.TabStop = True
        '
        'Label22
        '
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(3, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(125, 17)
        Me.Label22.TabIndex = 850
        Me.Label22.Text = "Warming up time"
        '
        '_Start_Timers_HScroll_6
        '
        Me._Start_Timers_HScroll_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Start_Timers_HScroll_6.LargeChange = 1
        Me._Start_Timers_HScroll_6.Location = New System.Drawing.Point(209, 190)
        Me._Start_Timers_HScroll_6.Maximum = 3600
        Me._Start_Timers_HScroll_6.Name = "_Start_Timers_HScroll_6"
        Me._Start_Timers_HScroll_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Start_Timers_HScroll_6.Size = New System.Drawing.Size(285, 17)
        Me._Start_Timers_HScroll_6.TabIndex = 696
        Me._Start_Timers_HScroll_6.TabStop = True
        '
        '_Load_Timers_HScroll_2
        '
        Me._Load_Timers_HScroll_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_2.LargeChange = 1
        Me._Load_Timers_HScroll_2.Location = New System.Drawing.Point(209, 216)
        Me._Load_Timers_HScroll_2.Maximum = 120
        Me._Load_Timers_HScroll_2.Name = "_Load_Timers_HScroll_2"
        Me._Load_Timers_HScroll_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_2.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_2.TabIndex = 688
        Me._Load_Timers_HScroll_2.TabStop = True
        '
        '_Load_Timers_HScroll_0
        '
        Me._Load_Timers_HScroll_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_0.LargeChange = 1
        Me._Load_Timers_HScroll_0.Location = New System.Drawing.Point(209, 138)
        Me._Load_Timers_HScroll_0.Maximum = 9999
        Me._Load_Timers_HScroll_0.Name = "_Load_Timers_HScroll_0"
        Me._Load_Timers_HScroll_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_0.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_0.TabIndex = 672
        Me._Load_Timers_HScroll_0.TabStop = True
        '
        '_Load_Timers_HScroll_1
        '
        Me._Load_Timers_HScroll_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_1.LargeChange = 1
        Me._Load_Timers_HScroll_1.Location = New System.Drawing.Point(209, 164)
        Me._Load_Timers_HScroll_1.Maximum = 3600
        Me._Load_Timers_HScroll_1.Name = "_Load_Timers_HScroll_1"
        Me._Load_Timers_HScroll_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_1.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_1.TabIndex = 671
        Me._Load_Timers_HScroll_1.TabStop = True
        '
        '_Load_Timers_HScroll_3
        '
        Me._Load_Timers_HScroll_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_3.LargeChange = 1
        Me._Load_Timers_HScroll_3.Location = New System.Drawing.Point(209, 242)
        Me._Load_Timers_HScroll_3.Maximum = 120
        Me._Load_Timers_HScroll_3.Minimum = 10
        Me._Load_Timers_HScroll_3.Name = "_Load_Timers_HScroll_3"
        Me._Load_Timers_HScroll_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_3.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_3.TabIndex = 670
        Me._Load_Timers_HScroll_3.TabStop = True
        Me._Load_Timers_HScroll_3.Value = 10
        '
        '_Load_Timers_HScroll_4
        '
        Me._Load_Timers_HScroll_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_4.LargeChange = 1
        Me._Load_Timers_HScroll_4.Location = New System.Drawing.Point(209, 268)
        Me._Load_Timers_HScroll_4.Name = "_Load_Timers_HScroll_4"
        Me._Load_Timers_HScroll_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_4.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_4.TabIndex = 669
        Me._Load_Timers_HScroll_4.TabStop = True
        '
        '_Load_Timers_HScroll_5
        '
        Me._Load_Timers_HScroll_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_HScroll_5.LargeChange = 1
        Me._Load_Timers_HScroll_5.Location = New System.Drawing.Point(209, 294)
        Me._Load_Timers_HScroll_5.Name = "_Load_Timers_HScroll_5"
        Me._Load_Timers_HScroll_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_HScroll_5.Size = New System.Drawing.Size(285, 17)
        Me._Load_Timers_HScroll_5.TabIndex = 668
        Me._Load_Timers_HScroll_5.TabStop = True
        '
        '_Label28_6
        '
        Me._Label28_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label28_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label28_6.ForeColor = System.Drawing.Color.Blue
        Me._Label28_6.Location = New System.Drawing.Point(517, 190)
        Me._Label28_6.Name = "_Label28_6"
        Me._Label28_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label28_6.Size = New System.Drawing.Size(37, 17)
        Me._Label28_6.TabIndex = 699
        Me._Label28_6.Text = "1h"
        '
        '_Start_Timers_6
        '
        Me._Start_Timers_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Start_Timers_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Start_Timers_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Start_Timers_6.Location = New System.Drawing.Point(135, 190)
        Me._Start_Timers_6.Name = "_Start_Timers_6"
        Me._Start_Timers_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Start_Timers_6.Size = New System.Drawing.Size(75, 17)
        Me._Start_Timers_6.TabIndex = 698
        Me._Start_Timers_6.Text = "0s"
        '
        '_Label20_6
        '
        Me._Label20_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_6.Location = New System.Drawing.Point(3, 190)
        Me._Label20_6.Name = "_Label20_6"
        Me._Label20_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_6.Size = New System.Drawing.Size(125, 17)
        Me._Label20_6.TabIndex = 697
        Me._Label20_6.Text = "Stop idle time"
        '
        '_Label20_17
        '
        Me._Label20_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_17.Location = New System.Drawing.Point(3, 268)
        Me._Label20_17.Name = "_Label20_17"
        Me._Label20_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_17.Size = New System.Drawing.Size(125, 17)
        Me._Label20_17.TabIndex = 694
        Me._Label20_17.Text = "Gen fail to close"
        '
        '_Label20_16
        '
        Me._Label20_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_16.Location = New System.Drawing.Point(3, 242)
        Me._Label20_16.Name = "_Label20_16"
        Me._Label20_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_16.Size = New System.Drawing.Size(125, 17)
        Me._Label20_16.TabIndex = 693
        Me._Label20_16.Text = "Fail to stop delay"
        '
        '_Label20_18
        '
        Me._Label20_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_18.Location = New System.Drawing.Point(3, 294)
        Me._Label20_18.Name = "_Label20_18"
        Me._Label20_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_18.Size = New System.Drawing.Size(125, 17)
        Me._Label20_18.TabIndex = 692
        Me._Label20_18.Text = "Gen fail to open"
        '
        '_Label20_15
        '
        Me._Label20_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_15.Location = New System.Drawing.Point(3, 216)
        Me._Label20_15.Name = "_Label20_15"
        Me._Label20_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_15.Size = New System.Drawing.Size(125, 17)
        Me._Label20_15.TabIndex = 691
        Me._Label20_15.Text = "ETS solenoid hold"
        '
        '_Label20_14
        '
        Me._Label20_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_14.Location = New System.Drawing.Point(3, 162)
        Me._Label20_14.Name = "_Label20_14"
        Me._Label20_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_14.Size = New System.Drawing.Size(125, 17)
        Me._Label20_14.TabIndex = 690
        Me._Label20_14.Text = "Cooling time"
        '
        '_Label20_13
        '
        Me._Label20_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label20_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label20_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label20_13.Location = New System.Drawing.Point(3, 138)
        Me._Label20_13.Name = "_Label20_13"
        Me._Label20_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label20_13.Size = New System.Drawing.Size(125, 17)
        Me._Label20_13.TabIndex = 689
        Me._Label20_13.Text = "Return delay"
        '
        '_Load_Timers_0
        '
        Me._Load_Timers_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_0.Location = New System.Drawing.Point(135, 140)
        Me._Load_Timers_0.Name = "_Load_Timers_0"
        Me._Load_Timers_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_0.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_0.TabIndex = 687
        Me._Load_Timers_0.Text = "0s"
        '
        '_Label31_0
        '
        Me._Label31_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_0.ForeColor = System.Drawing.Color.Blue
        Me._Label31_0.Location = New System.Drawing.Point(497, 142)
        Me._Label31_0.Name = "_Label31_0"
        Me._Label31_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_0.Size = New System.Drawing.Size(76, 13)
        Me._Label31_0.TabIndex = 686
        Me._Label31_0.Text = "2h46m39s"
        '
        '_Load_Timers_1
        '
        Me._Load_Timers_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_1.Location = New System.Drawing.Point(135, 164)
        Me._Load_Timers_1.Name = "_Load_Timers_1"
        Me._Load_Timers_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_1.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_1.TabIndex = 685
        Me._Load_Timers_1.Text = "0s"
        '
        '_Load_Timers_2
        '
        Me._Load_Timers_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_2.Location = New System.Drawing.Point(133, 216)
        Me._Load_Timers_2.Name = "_Load_Timers_2"
        Me._Load_Timers_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_2.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_2.TabIndex = 684
        Me._Load_Timers_2.Text = "0s"
        '
        '_Load_Timers_3
        '
        Me._Load_Timers_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_3.Location = New System.Drawing.Point(135, 242)
        Me._Load_Timers_3.Name = "_Load_Timers_3"
        Me._Load_Timers_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_3.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_3.TabIndex = 683
        Me._Load_Timers_3.Text = "10s"
        '
        '_Load_Timers_4
        '
        Me._Load_Timers_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_4.Location = New System.Drawing.Point(135, 268)
        Me._Load_Timers_4.Name = "_Load_Timers_4"
        Me._Load_Timers_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_4.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_4.TabIndex = 682
        Me._Load_Timers_4.Text = "0.0s"
        '
        '_Load_Timers_5
        '
        Me._Load_Timers_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_Timers_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_Timers_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Load_Timers_5.Location = New System.Drawing.Point(135, 294)
        Me._Load_Timers_5.Name = "_Load_Timers_5"
        Me._Load_Timers_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_Timers_5.Size = New System.Drawing.Size(75, 17)
        Me._Load_Timers_5.TabIndex = 681
        Me._Load_Timers_5.Text = "0.0s"
        '
        '_Label31_1
        '
        Me._Label31_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_1.ForeColor = System.Drawing.Color.Blue
        Me._Label31_1.Location = New System.Drawing.Point(517, 166)
        Me._Label31_1.Name = "_Label31_1"
        Me._Label31_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_1.Size = New System.Drawing.Size(45, 13)
        Me._Label31_1.TabIndex = 679
        Me._Label31_1.Text = "1h"
        '
        '_Label31_2
        '
        Me._Label31_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_2.ForeColor = System.Drawing.Color.Blue
        Me._Label31_2.Location = New System.Drawing.Point(517, 218)
        Me._Label31_2.Name = "_Label31_2"
        Me._Label31_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_2.Size = New System.Drawing.Size(45, 13)
        Me._Label31_2.TabIndex = 678
        Me._Label31_2.Text = "2m"
        '
        '_Label31_3
        '
        Me._Label31_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_3.ForeColor = System.Drawing.Color.Blue
        Me._Label31_3.Location = New System.Drawing.Point(517, 244)
        Me._Label31_3.Name = "_Label31_3"
        Me._Label31_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_3.Size = New System.Drawing.Size(45, 13)
        Me._Label31_3.TabIndex = 677
        Me._Label31_3.Text = "2m"
        '
        '_Label31_4
        '
        Me._Label31_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_4.ForeColor = System.Drawing.Color.Blue
        Me._Label31_4.Location = New System.Drawing.Point(517, 270)
        Me._Label31_4.Name = "_Label31_4"
        Me._Label31_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_4.Size = New System.Drawing.Size(45, 13)
        Me._Label31_4.TabIndex = 676
        Me._Label31_4.Text = "10.0s"
        '
        '_Label31_5
        '
        Me._Label31_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_5.ForeColor = System.Drawing.Color.Blue
        Me._Label31_5.Location = New System.Drawing.Point(517, 294)
        Me._Label31_5.Name = "_Label31_5"
        Me._Label31_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_5.Size = New System.Drawing.Size(45, 13)
        Me._Label31_5.TabIndex = 675
        Me._Label31_5.Text = "10.0s"
        '
        '_Label31_8
        '
        Me._Label31_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label31_8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label31_8.ForeColor = System.Drawing.Color.Blue
        Me._Label31_8.Location = New System.Drawing.Point(517, 13)
        Me._Label31_8.Name = "_Label31_8"
        Me._Label31_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label31_8.Size = New System.Drawing.Size(45, 13)
        Me._Label31_8.TabIndex = 673
        Me._Label31_8.Text = "Max"
        '
        'Frm_Timer_LoadStop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 414)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Timer_LoadStop"
        Me.Text = "Frm_Timer_LoadStop"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Start_Timers_HScroll_6 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_2 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_0 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_1 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_3 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_4 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_5 As System.Windows.Forms.HScrollBar
    Public WithEvents _Load_Timers_HScroll_6 As System.Windows.Forms.HScrollBar
    Public WithEvents _Label28_6 As System.Windows.Forms.Label
    Public WithEvents _Start_Timers_6 As System.Windows.Forms.Label
    Public WithEvents _Label20_6 As System.Windows.Forms.Label
    Public WithEvents _Label20_19 As System.Windows.Forms.Label
    Public WithEvents _Label20_17 As System.Windows.Forms.Label
    Public WithEvents _Label20_16 As System.Windows.Forms.Label
    Public WithEvents _Label20_18 As System.Windows.Forms.Label
    Public WithEvents _Label20_15 As System.Windows.Forms.Label
    Public WithEvents _Label20_14 As System.Windows.Forms.Label
    Public WithEvents _Label20_13 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_0 As System.Windows.Forms.Label
    Public WithEvents _Label31_0 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_1 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_2 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_3 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_4 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_5 As System.Windows.Forms.Label
    Public WithEvents _Load_Timers_6 As System.Windows.Forms.Label
    Public WithEvents _Label31_1 As System.Windows.Forms.Label
    Public WithEvents _Label31_2 As System.Windows.Forms.Label
    Public WithEvents _Label31_3 As System.Windows.Forms.Label
    Public WithEvents _Label31_4 As System.Windows.Forms.Label
    Public WithEvents _Label31_5 As System.Windows.Forms.Label
    Public WithEvents _Label31_6 As System.Windows.Forms.Label
    Public WithEvents _Label31_8 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
