' Calibration page that reads a block of device coefficients into RXishu on a timer and lets the
' user adjust or reset them. Each button fills the shared JZDataBuf first and then sets
' ComCmd.WriteJZData to the register where the write starts. Load sizes the RXishu arrays and
' turns on both Timer1 and ComCmd.ReadJZData, and FormClosed turns both off, so coefficients are
' refreshed only while the page is open. PF coefficients are stepped by one or reset, SensorR
' offsets and SensorD gains are derived from an entered value, the reading in RValue and the
' current coefficient, and three further registers take the entered value directly. Every computed
' write is range-checked, and an out-of-range value shows a message and sets no write.
Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entered values are multiplied by 10 before being written, so one decimal place becomes whole
    ''' register units; 98.6 becomes 986.
    ''' </summary>
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown

    'Define ReadValue Structure
    Public Structure ReadValue
        ''' <summary>
        ''' Readings; only SensorR and SensorD are read in this form, as the measured value a new
        ''' coefficient is corrected against.
        ''' </summary>
        Public MainVolt() As UShort
        Public GenVolt() As UShort
        Public Current() As UShort
        Public PF() As UShort
        Public SensorR() As UShort
        Public SensorD() As UShort
    End Structure
    'Define ReadXishu Structure
    Public Structure ReadXishu
        Public MainVolt() As UShort
        Public GenVolt() As UShort
        Public Current() As UShort
        Public PF() As UShort
        Public SensorR() As UShort
        Public SensorD() As UShort
    End Structure
    ''' <summary>
    ''' Picks the PF register bank for both Timer1 and the PF buttons: 1 selects 2028-2031, any
    ''' other value 2016-2019.
    ''' </summary>
    Private ACSystem As UShort
    Private RValue As ReadValue
    Private RXishu As ReadXishu

    Private Sub Frm_Calibrate_VoltCurrent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' Sized here, filled from the calibration block by Timer1 while the page is open.
        ReDim RXishu.PF(3)
        ReDim RXishu.SensorR(2)
        ReDim RXishu.SensorD(4)
        ' Timer1 is enabled only after the ReDims because its first tick indexes these arrays;
        ' PF(3) gives four elements and SensorD(4) five, of which only 3 and 4 are filled.
        Timer1.Enabled = True
        ComCmd.ReadJZData = True
    End Sub

    Private Sub Frm_Calibrate_VoltCurrent_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
        ComCmd.ReadJZData = False
    End Sub

    Private Sub Linguister()
        ' Only Chinese gets replacement labels; other languages keep the designer text.
        If LanguageSoft = Language.China Then
            GroupBox4.Text = "系数"
            For Each b As Button In {Button18, Button17, Button16, Button15, Button19, Button26, Button11, Button10}
                b.Text = "设置"
            Next
            Button24.Text = "全部设置"
            Button27.Text = "全部设置"
            Button31.Text = "复位"
            Button32.Text = "复位"
            Button33.Text = "复位"
        End If
    End Sub

    ''' <summary>
    ''' RXishu holds what the buttons write, read back from JZSJData (registers 2000 on): PF from
    ''' 2016-2019 (2028-2031 when ACSystem is 1), SensorR from 2020, 2022, 2024, SensorD(3) and (4)
    ''' from 2026 and 2027.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        For i = 0 To 3
            ' The bank offset is 28 or 16, so with ACSystem 1 and i = 2 this reads JZSJData(30);
            ' IIf evaluates both branches, which here are plain constants.
            RXishu.PF(i) = JZSJData(IIf(ACSystem = 1, 28, 16) + i)
        Next
        For i = 0 To 2
            ' A stride of 2 skips slots 21, 23 and 25, which hold the values written by Button26,
            ' Button11 and Button10.
            RXishu.SensorR(i) = JZSJData(20 + 2 * i)
        Next
        ' SensorD(0) to (2) are sized but not filled by this tick.
        RXishu.SensorD(3) = JZSJData(26)
        RXishu.SensorD(4) = JZSJData(27)
    End Sub

#Region "Adjust"

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ReDim JZDataBuf(0)
        ' Steps the third PF coefficient down by one from the last value read, e.g. 1000 becomes
        ' 999; results outside 600-1400 are refused, so 600 cannot be stepped lower.
        JZDataBuf(0) = RXishu.PF(2) - 1
        If JZDataBuf(0) < 600 Or JZDataBuf(0) > 1400 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ' 2018, or 2030 in the ACSystem 1 bank, is offset 2 of the PF block, matching PF(2).
        If ACSystem = 1 Then
            ComCmd.WriteJZData = 2030
        Else
            ComCmd.WriteJZData = 2018
        End If
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ReDim JZDataBuf(0)
        ' Same as Button39 for the fourth PF coefficient at offset 3, register 2019 or 2031.
        JZDataBuf(0) = RXishu.PF(3) - 1
        If JZDataBuf(0) < 600 Or JZDataBuf(0) > 1400 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        If ACSystem = 1 Then
            ComCmd.WriteJZData = 2031
        Else
            ComCmd.WriteJZData = 2019
        End If
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ReDim JZDataBuf(0)
        ' Steps PF(2) up by one; 1400 cannot be raised further.
        JZDataBuf(0) = RXishu.PF(2) + 1
        If JZDataBuf(0) < 600 Or JZDataBuf(0) > 1400 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        If ACSystem = 1 Then
            ComCmd.WriteJZData = 2030
        Else
            ComCmd.WriteJZData = 2018
        End If
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ReDim JZDataBuf(0)
        ' Steps PF(3) up by one, written to 2019 or 2031.
        JZDataBuf(0) = RXishu.PF(3) + 1
        If JZDataBuf(0) < 600 Or JZDataBuf(0) > 1400 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        If ACSystem = 1 Then
            ComCmd.WriteJZData = 2031
        Else
            ComCmd.WriteJZData = 2019
        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' Four words from the bank start cover every PF register, so this resets the whole bank to
        ' 960 without a range check.
        ReDim JZDataBuf(3)
        JZDataBuf(0) = 960
        JZDataBuf(1) = 960
        JZDataBuf(2) = 960
        JZDataBuf(3) = 960
        If ACSystem = 1 Then
            ComCmd.WriteJZData = 2028
        Else
            ComCmd.WriteJZData = 2016
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ReDim JZDataBuf(0)
        ' New offset = entered value x 10 - current reading + current offset, kept signed and
        ' stored as its 16-bit pattern. Example: entered 25.0, reading 240, offset 10 gives 250 -
        ' 240 + 10 = 20. Convert.ToInt16 rounds the decimal and throws OverflowException outside
        ' -32768..32767, before the range check runs.
        JZDataBuf(0) = Cuint16(Convert.ToInt16(CDec(NumericUpDown18.Value) * 10 - Cint16(RValue.SensorR(0)) + Cint16(RXishu.SensorR(0))))
        ' The check reinterprets the word as signed, so a negative offset such as -50 passes while
        ' anything beyond ±300 is refused.
        If Cint16(JZDataBuf(0)) < -300 Or Cint16(JZDataBuf(0)) > 300 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2020
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ReDim JZDataBuf(0)
        ' Same calculation as Button18 for the second sensor, written to 2022.
        JZDataBuf(0) = Cuint16(Convert.ToInt16(CDec(NumericUpDown17.Value) * 10 - Cint16(RValue.SensorR(1)) + Cint16(RXishu.SensorR(1))))
        If Cint16(JZDataBuf(0)) < -300 Or Cint16(JZDataBuf(0)) > 300 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2022
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ReDim JZDataBuf(0)
        ' Same calculation for the third sensor, written to 2024.
        JZDataBuf(0) = Cuint16(Convert.ToInt16(CDec(NumericUpDown16.Value) * 10 - Cint16(RValue.SensorR(2)) + Cint16(RXishu.SensorR(2))))
        If Cint16(JZDataBuf(0)) < -300 Or Cint16(JZDataBuf(0)) > 300 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2024
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ReDim JZDataBuf(0)
        ' New gain = entered x 10 x current gain / divisor; the divisor is the reading itself when
        ' it is 1 or more and 2 when it is 0, so it is never zero. Example: entered 100.0, gain
        ' 1000, reading 1000 gives 1000 x 1000 / 1000 = 1000. Convert.ToUInt16 rounds and throws
        ' OverflowException on negative results or results above 65535.
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown15.Value) * 10 * CDec(RXishu.SensorD(3)) / CDec(Math.Abs(RValue.SensorD(3) - 1) + 1))
        ' Accepts gains from 800 to 1200, that is 1000 ±20%.
        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2026
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ReDim JZDataBuf(0)
        ' Same as Button15 for SensorD(4), register 2027.
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown19.Value) * 10 * CDec(RXishu.SensorD(4)) / CDec(Math.Abs(RValue.SensorD(4) - 1) + 1))

        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2027
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Eight words starting at 2020 cover 2020-2027 in one write; the &HFFFF words sit in the
        ' 2021, 2023 and 2025 slots that the Button26 group sets.
        ReDim JZDataBuf(7)
        JZDataBuf(0) = Cuint16(Convert.ToInt16(CDec(NumericUpDown18.Value) * 10 - Cint16(RValue.SensorR(0)) + Cint16(RXishu.SensorR(0))))
        JZDataBuf(1) = &HFFFF
        JZDataBuf(2) = Cuint16(Convert.ToInt16(CDec(NumericUpDown17.Value) * 10 - Cint16(RValue.SensorR(1)) + Cint16(RXishu.SensorR(1))))
        JZDataBuf(3) = &HFFFF
        JZDataBuf(4) = Cuint16(Convert.ToInt16(CDec(NumericUpDown16.Value) * 10 - Cint16(RValue.SensorR(2)) + Cint16(RXishu.SensorR(2))))
        JZDataBuf(5) = &HFFFF
        JZDataBuf(6) = Convert.ToUInt16(CDec(NumericUpDown15.Value) * 10 * CDec(RXishu.SensorD(3)) / CDec(Math.Abs(RValue.SensorD(3) - 1) + 1))
        JZDataBuf(7) = Convert.ToUInt16((CDec(NumericUpDown19.Value) * 10 * CDec(RXishu.SensorD(4))) / CDec(Math.Abs(RValue.SensorD(4) - 1) + 1))
        ' All five values are computed before this check, so one out-of-range value blocks the
        ' whole batch, and a conversion overflow throws before any message appears.
        If Cint16(JZDataBuf(0)) < -300 Or Cint16(JZDataBuf(0)) > 300 Or (Cint16(JZDataBuf(2)) < -300 Or Cint16(JZDataBuf(2)) > 300) Or _
                (Cint16(JZDataBuf(4)) < -300 Or Cint16(JZDataBuf(4)) > 300) Or (JZDataBuf(6) < 800 Or JZDataBuf(6) > 1200) Or _
                (JZDataBuf(7) < 800 Or JZDataBuf(7) > 1200) Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2020
    End Sub
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ReDim JZDataBuf(7)
        ' Resets the SensorR offsets to 0 and the SensorD gains to 1000 over the same 2020-2027
        ' span, with no range check.
        JZDataBuf(0) = 0
        JZDataBuf(1) = &HFFFF
        JZDataBuf(2) = 0
        JZDataBuf(3) = &HFFFF
        JZDataBuf(4) = 0
        JZDataBuf(5) = &HFFFF
        JZDataBuf(6) = 1000
        JZDataBuf(7) = 1000
        ComCmd.WriteJZData = 2020
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ReDim JZDataBuf(0)
        ' The entered value is written as is after scaling, e.g. 100.0 becomes 1000; 80.0 to 120.0
        ' pass the check. Register 2021 lies between the SensorR offsets.
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown20.Value) * 10)
        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2021
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ReDim JZDataBuf(0)
        ' Same as Button26 for register 2023.
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown11.Value) * 10)
        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2023
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ReDim JZDataBuf(0)
        ' Same as Button26 for register 2025.
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown10.Value) * 10)
        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2025
    End Sub


    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Five words cover 2021-2025; the &HFFFF words fall on the SensorR slots 2022 and 2024.
        ReDim JZDataBuf(4)
        JZDataBuf(0) = Convert.ToUInt16(CDec(NumericUpDown20.Value) * 10)
        JZDataBuf(1) = &HFFFF
        JZDataBuf(2) = Convert.ToUInt16(CDec(NumericUpDown11.Value) * 10)
        JZDataBuf(3) = &HFFFF
        JZDataBuf(4) = Convert.ToUInt16(CDec(NumericUpDown10.Value) * 10)
        If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1200 Or (JZDataBuf(2) < 800 Or JZDataBuf(2) > 1200) Or _
                (JZDataBuf(4) < 800 Or JZDataBuf(4) > 1200) Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ComCmd.WriteJZData = 2021
    End Sub
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ReDim JZDataBuf(4)
        ' Resets 2021, 2023 and 2025 to 1000 without a range check.
        JZDataBuf(0) = 1000
        JZDataBuf(1) = &HFFFF
        JZDataBuf(2) = 1000
        JZDataBuf(3) = &HFFFF
        JZDataBuf(4) = 1000
        ComCmd.WriteJZData = 2021
    End Sub

#End Region 'Adjust


End Class
