''' <summary>
''' Shows and sets a module's accumulated counters: run time, power-on count and four energy totals.
''' Loading the form starts Timer1 and raises ComCmd.ReadJZData, and closing clears both, so
''' RealTimeData is redrawn only while the form is open. Each Set button fills the shared JZDataBuf
''' and then assigns a command code to ComCmd.WriteJZData. Energy values travel as two 16-bit words
''' holding the value times ten, the same layout the timer decodes for display.
''' </summary>
Public Class Frm_Calibrate_Accumulated

    Private Sub Frm_Calibrate_Accumulated_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Undoes both steps of LoadData; leaving either one set would keep polling or redrawing
        ' after the form has closed.
        Timer1.Enabled = False
        ComCmd.ReadJZData = False
    End Sub

    Private Sub Frm_Calibrate_Accumulated_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are switched before polling starts; for any language other than Language.China
        ' the designer texts stay as they are.
        Call Linguister()
        Call LoadData()
    End Sub

    Private Sub LoadData()
        Timer1.Enabled = True
        ComCmd.ReadJZData = True
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            _Frame2_91.Text = "累计运行时间"
            _Frame2_92.Text = "设置累计运行时间"
            _Frame2_94.Text = "当前模块读数"
            Me.Label7.Text = "小时"
            _Label66_5.Text = "分钟"

            _Label66_7.Text = "运行时间"
            Me.RuntimeSet_Command.Text = "设置"
            _Frame2_102.Text = "开机次数"
            _Frame2_95.Text = "设置开机次数"
            _Frame2_97.Text = "当前模块读数"
            _Label66_8.Text = "开机次数"
            Me.RunNumSet_Command.Text = "设置"

            _Frame2_48.Text = "发电电能"
            Me.GroupBox1.Text = "正有功电能（KWh）"
            _Frame2_108.Text = "设置正有功电能"
            _Frame2_49.Text = "当前模块读数"
            _Label66_10.Text = "正有功电能"
            Me.RunEnergySet_Command.Text = "设置"
            Me.GroupBox2.Text = "负有功电能（KWh）"
            Me.GroupBox3.Text = "设置负有功电能"
            Me.GroupBox4.Text = "当前模块读数"
            Me.Label1.Text = "负有功电能"
            Me.Button1.Text = "设置"
            Me.GroupBox6.Text = "视在电能"
            Me.GroupBox7.Text = "设置视在电能（kVA h）"
            Me.GroupBox8.Text = "当前模块读数"
            Me.Label3.Text = "视在电能"
            Me.Button2.Text = "设置"
            Me.GroupBox10.Text = "无功电能（kVAr h）"
            Me.GroupBox11.Text = "设置无功电能"
            Me.GroupBox12.Text = "当前模块读数"
            Me.Label5.Text = "无功电能"
            Me.Button3.Text = "设置"

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim str(2) As String
        ' Three RealTimeData entries, index 77 first, are joined with colons as the run-time
        ' display, shown as stored with no zero padding.
        str(0) = CStr(RealTimeData(77))
        str(1) = CStr(RealTimeData(76))
        str(2) = CStr(RealTimeData(75))
        _Run_Label_0.Text = str(0) & ":" & str(1) & ":" & str(2)
        _Run_Label_1.Text = CStr(RealTimeData(78))
        ' Each energy total spans two entries, and the higher index is the upper 16-bit word:
        ' words 1 and 5 give 65536 + 5 = 65541, shown as 6554.1 after the divide by ten.
        _Run_Label_2.Text = ((RealTimeData(81) << 16) + RealTimeData(80)) / 10
        Label2.Text = ((RealTimeData(83) << 16) + RealTimeData(82)) / 10
        Label4.Text = ((RealTimeData(87) << 16) + RealTimeData(86)) / 10
        Label6.Text = ((RealTimeData(85) << 16) + RealTimeData(84)) / 10
    End Sub

    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        ReDim JZDataBuf(2)
        ' Val yields 0 for non-numeric text. Hours wrap at 65536 (70000 becomes 4464) and minutes
        ' at 60, so each fits one word; the third word is always sent as zero.
        JZDataBuf(0) = Val(_RunText_0.Text) Mod 65536
        JZDataBuf(1) = Val(_RunText_1.Text) Mod 60
        JZDataBuf(2) = 0
        ' The buffer is filled before the code is assigned, and every Set handler keeps this
        ' order.
        ComCmd.WriteJZData = &H5D4
    End Sub

    Private Sub RunNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNumSet_Command.Click
        ReDim JZDataBuf(0)
        ' A count above 65535 wraps, so 65537 is sent as 1.
        JZDataBuf(0) = Val(_RunText_2.Text) Mod 65536
        ComCmd.WriteJZData = &H5D3
    End Sub

    Private Sub RunEnergySet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunEnergySet_Command.Click
        ReDim JZDataBuf(1)
        ' The entry is scaled by ten and rounded by CLng, then sent upper word first and lower
        ' word second, mirroring the timer's decoding: 6554.1 becomes 65541, sent as 1 and 5.
        JZDataBuf(0) = CLng((Val(_RunText_3.Text) * 10)) >> 16
        JZDataBuf(1) = CLng((Val(_RunText_3.Text) * 10)) And &HFFFF
        ComCmd.WriteJZData = &H5D7
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReDim JZDataBuf(1)   '负有功电能
        JZDataBuf(0) = CLng((Val(TextBox1.Text) * 10)) >> 16
        JZDataBuf(1) = CLng((Val(TextBox1.Text) * 10)) And &HFFFF
        ComCmd.WriteJZData = &H5DD   ' 0~65535*65536+65535 = 0xFFFFFFFF
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ReDim JZDataBuf(1)    '视在电能
        JZDataBuf(0) = CLng((Val(TextBox2.Text) * 10)) >> 16
        JZDataBuf(1) = CLng((Val(TextBox2.Text) * 10)) And &HFFFF
        ' The energy handlers differ only in their text box and command code.
        ComCmd.WriteJZData = &H5DB
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ReDim JZDataBuf(1)    '无功电能
        JZDataBuf(0) = CLng((Val(TextBox3.Text) * 10)) >> 16
        JZDataBuf(1) = CLng((Val(TextBox3.Text) * 10)) And &HFFFF
        ComCmd.WriteJZData = &H5D9
    End Sub
End Class
