' Shows and sets a module's clock. While ComCmd.ReadJZData is set, a timer decodes BCD-packed date
' and time words from RealTimeData into two labels. Loading the form turns that polling on and
' closing it turns it off. Either button fills JZDataBuf with seven BCD-style hex strings, taken
' from the pickers or the PC clock, then sets ComCmd.WriteJZData with the module address in its
' upper 16 bits.
Option Strict Off
Option Explicit On
Public Class Frm_Calibrate_DateTime

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim dtNow As Date

        ' Each byte holds two BCD digits, so Hex turns &H24 into "24" and Val gives 24. dtNow
        ' starts at year 1, so adding 1999+24 gives the year 2024.
        dtNow = dtNow.AddYears(1999 + Val(Hex(RealTimeData(99) >> 8)))

        ' Month and day count from one, hence the minus 1: a low byte of &H07 adds 6 months to
        ' January, giving July.
        dtNow = dtNow.AddMonths(Val(Hex(RealTimeData(99) And &HFF)) - 1)

        dtNow = dtNow.AddDays(Val(Hex((RealTimeData(100) >> 8))) - 1)

        Date_Label.Text = dtNow.ToShortDateString()

        dtNow = dtNow.AddHours(Val(Hex(RealTimeData(100) And &HFF)))

        dtNow = dtNow.AddMinutes(Val(Hex((RealTimeData(101) >> 8))))

        dtNow = dtNow.AddSeconds(Val(Hex(RealTimeData(101) And &HFF)))

        Time_Label.Text = dtNow.TimeOfDay.ToString

    End Sub

    Private Sub Frm_Calibrate_DateTime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops both the label refresh and the module reads that LoadData started.
        Timer1.Enabled = False
        ComCmd.ReadJZData = False
    End Sub

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        LoadData()
    End Sub

    Private Sub LoadData()
        DateTimePicker1.Value = Now()
        DateTimePicker2.Value = Now()
        Timer1.Enabled = True
        ComCmd.ReadJZData = True

    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            _Frame2_87.Text = "日期/时间" '- Frm_Calibrate_DateTime
            _Frame2_88.Text = "设置模块日期/时间" '- Frm_Calibrate_DateTime
            _Label68_0.Text = "日期" '- Frm_Calibrate_DateTime
            _Label68_1.Text = "时间" '- Frm_Calibrate_DateTime
            TimeSet_Command.Text = "设置" '- Frm_Calibrate_DateTime
            PCTime_Command.Text = "与电脑时间同步" '- Frm_Calibrate_DateTime
            _Frame2_90.Text = "当前模块" '- Frm_Calibrate_DateTime
            _Label68_2.Text = "模块日期" '- Frm_Calibrate_DateTime
            _Label68_4.Text = "模块时间" '- Frm_Calibrate_DateTime
        End If
    End Sub

    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
        ReDim JZDataBuf(6)
        ' Prefixing "&h" makes the decimal digits read as hex, so minute 45 becomes "&h45", which
        ' is BCD &H45. The year keeps all four digits.
        JZDataBuf(0) = "&h" & DateTimePicker1.Value.Year()
        JZDataBuf(1) = "&h" & DateTimePicker1.Value.Month.ToString()
        JZDataBuf(2) = "&h" & DateTimePicker1.Value.Day.ToString()
        JZDataBuf(3) = "&h" & DateTimePicker2.Value.Hour.ToString()
        JZDataBuf(4) = "&h" & DateTimePicker2.Value.Minute.ToString()
        JZDataBuf(5) = "&h" & DateTimePicker2.Value.Second.ToString()
        JZDataBuf(6) = "&h" & DateTimePicker1.Value.DayOfWeek

        ' Puts the module address in the upper 16 bits, with zero in the lower word.
        ComCmd.WriteJZData = (CUInt(ModAddr) << 16) + &H0

    End Sub

    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
        ReDim JZDataBuf(6)
        ' Same layout as TimeSet_Command_Click, but from the PC clock. Now is read separately for
        ' each field, so the fields can straddle a second boundary.
        JZDataBuf(0) = "&h" & Now.Year()
        JZDataBuf(1) = "&h" & Now.Month.ToString()
        JZDataBuf(2) = "&h" & Now.Day.ToString()
        JZDataBuf(3) = "&h" & Now.Hour.ToString()
        JZDataBuf(4) = "&h" & Now.Minute.ToString()
        JZDataBuf(5) = "&h" & Now.Second.ToString()
        JZDataBuf(6) = "&h" & Now.DayOfWeek

        ComCmd.WriteJZData = (CUInt(ModAddr) << 16) + &H0

    End Sub

End Class
