Imports System.Windows.Forms

Public Class Frm_Calibrate_Load1
    Dim H7Value As Single
    Dim ReadJZOne As Boolean = False

    ''' <summary>
    ''' Each time Enabled changes, Define.ReadWriteFlag picks the direction of the copy: True fills
    ''' the scroll bars from Define.IndataConfigSync, and False stores the current bar positions
    ''' back into it. Nothing in this form sets that flag.
    ''' </summary>
    Private Sub Frm_Calibrate_Load1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then ReadValue() Else WriteValue()
    End Sub

    ''' <summary>
    ''' Bound to this form's FormClosed. It stops the timer refresh and clears ComCmd.ReadJZData,
    ''' then saves every bar position into IndataConfigSync, so a position the user moved but never
    ''' sent with a button is still kept in the shared array.
    ''' </summary>
    Private Sub Frm_Calibrate_MultiSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
        Define.ComCmd.ReadJZData = False
        WriteValue()
    End Sub

    ''' <summary>
    ''' StopCompare stays False for all of setup and becomes True only after the bars are filled.
    ''' ReadValue sets bar values, which fires the ValueChanged handlers, so the setting labels are
    ''' also filled here before the form is shown.
    ''' </summary>
    Private Sub Frm_Calibrate_MultiSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Define.StopCompare = False
        Linguister()
        LoadData()
        ReadValue()
        Define.StopCompare = True
    End Sub

    ''' <summary>
    ''' Starts the label refresh in Timer1_Tick and raises ComCmd.ReadJZData; the FormClosed handler
    ''' undoes both.
    ''' </summary>
    Private Sub LoadData()
        Timer1.Enabled = True
        Define.ComCmd.ReadJZData = True
    End Sub
    ''' <summary>
    ''' Only Chinese is handled. For any other Define.LanguageSoft value the designer captions stay
    ''' as they are.
    ''' </summary>
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.China Then
            GroupBox1.Text = "有功功率控制"
            GroupBox2.Text = "无功功率控制"
            GroupBox3.Text = "电压控制"
            GroupBox4.Text = "继电器控制"
            GroupBox5.Text = "电压控制"
            GroupBox6.Text = "稳定度"
            GroupBox7.Text = "增益"
            GroupBox8.Text = "稳定度"
            GroupBox9.Text = "响应"
            GroupBox10.Text = "稳定度"
            GroupBox11.Text = "增益"
            GroupBox12.Text = "不工作区"
            GroupBox13.Text = "增益"
            GroupBox14.Text = "继电器控制"
            GroupBox15.Text = "不工作区"
            GroupBox16.Text = "增益"
            GroupBox17.Text = "稳定度"
            GroupBox18.Text = "响应"

            Label6.Text = "不稳定"
            Label7.Text = "稳定"
            Label8.Text = "不稳定"
            Label9.Text = "稳定"
            Label15.Text = "不稳定"
            Label16.Text = "稳定"
            Label24.Text = "不稳定"
            Label27.Text = "稳定"

            Button1.Text = "写入"
            Button2.Text = "写入"
            Button3.Text = "写入"
            Button4.Text = "写入"
            Button5.Text = "写入"
            Button6.Text = "写入"
            Button7.Text = "写入"
            Button8.Text = "写入"
            Button9.Text = "写入"
            Button10.Text = "写入"
            Button11.Text = "写入"
            Button12.Text = "写入"

        End If
    End Sub

    ''' <summary>
    ''' Shows readings as raw integers scaled for display. For example, JZSJData(39) = 125 gives
    ''' 125/100 = "1.25Hz/s", and JZSJData(48) = 57 gives 57/10 = "5.7 %". JZCSData(15) to (18) and
    ''' JZSJData(47) and (49) are shown unscaled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label33.Text = Define.JZCSData(15) & " %"
        Label2.Text = Define.JZCSData(16) & " %"
        Label11.Text = Define.JZCSData(17) & " %"
        Label5.Text = Define.JZCSData(18) & " %"

        Label4.Text = Format(Define.JZSJData(39) / 100, "0.00") & "Hz/s"
        Label18.Text = Format(Define.JZSJData(40) / 100, "0.00") & "s"
        Label30.Text = Format(Define.JZSJData(41) / 100, "0.00") & "Hz/s"
        Label23.Text = Format(Define.JZSJData(42) / 100, "0.00") & "s"
        Label20.Text = Define.JZSJData(47) & " %"
        Label25.Text = Format(Define.JZSJData(48) / 10, "0.0") & " %"
        Label21.Text = Define.JZSJData(49) & " %"
        Label13.Text = Format(Define.JZSJData(50) / 10, "0.0") & " %"
    End Sub

    ''' <summary>
    ''' The percent bars map one to one to their label, so a value of 40 shows "40 %".
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Label1.Text = HScrollBar1.Value & " %"
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Label3.Text = HScrollBar2.Value & " %"
    End Sub
    Private Sub HScrollBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar4.ValueChanged
        Label12.Text = HScrollBar4.Value & " %"
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        Label10.Text = HScrollBar3.Value & " %"
    End Sub


    ''' <summary>
    ''' This bar holds hundredths, the same scale the timer applies to JZSJData(39) and (41). A
    ''' value of 150 shows "1.50Hz/s".
    ''' </summary>
    Private Sub HScrollBar6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar6.ValueChanged
        Label19.Text = Format(HScrollBar6.Value / 100, "0.00") & "Hz/s"
    End Sub
    ''' <summary>
    ''' Hundredths of a second, so a value of 250 shows "2.50s".
    ''' </summary>
    Private Sub HScrollBar7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar7.ValueChanged
        Label17.Text = Format(HScrollBar7.Value / 100, "0.00") & "s"
    End Sub

    Private Sub HScrollBar12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar12.ValueChanged
        Label31.Text = Format(HScrollBar12.Value / 100, "0.00") & "Hz/s"
    End Sub
    Private Sub HScrollBar11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar11.ValueChanged
        Label29.Text = Format(HScrollBar11.Value / 100, "0.00") & "s"
    End Sub
    Private Sub HScrollBar9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar9.ValueChanged
        Label26.Text = HScrollBar9.Value & " %"
    End Sub
    ''' <summary>
    ''' Tenths of a percent, matching the /10 the timer applies to JZSJData(48) and (50). A value of
    ''' 37 shows "3.7 %".
    ''' </summary>
    Private Sub HScrollBar10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar10.ValueChanged
        Label28.Text = Format(HScrollBar10.Value / 10, "0.0") & " %"
    End Sub
    Private Sub HScrollBar8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar8.ValueChanged
        Label22.Text = HScrollBar8.Value & " %"
    End Sub
    Private Sub HScrollBar5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar5.ValueChanged
        Label14.Text = Format(HScrollBar5.Value / 10, "0.0") & " %"
    End Sub

    ''' <summary>
    ''' Every repaint moves focus to Button1, so no scroll bar keeps keyboard focus and arrow keys
    ''' cannot nudge a setting after the form redraws.
    ''' </summary>
    Private Sub Frm_Calibrate_Load1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Button1.Focus()
    End Sub

    ''' <summary>
    ''' Every write button follows this pattern. A new one-element UInt16 buffer receives the raw,
    ''' unscaled bar value (for example, a label showing 1.50Hz/s sends 150). Then the register code
    ''' is assigned to ComCmd.WriteJZData. The buffer is filled first, so whatever reacts to
    ''' WriteJZData already finds the value in place. The bar's Integer value is narrowed to UInt16.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar1.Value
        Define.ComCmd.WriteJZData = &H5E2
    End Sub

    ''' <summary>
    ''' Buttons and bars are paired by handler, not by number: Button1 sends HScrollBar2 under
    ''' &amp;H5E3, while Button2 above sends HScrollBar1 under &amp;H5E2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar2.Value
        Define.ComCmd.WriteJZData = &H5E3
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar4.Value
        Define.ComCmd.WriteJZData = &H5E4
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar3.Value
        Define.ComCmd.WriteJZData = &H5E5
    End Sub

    ''' <summary>
    ''' The codes form three runs. &amp;H5E2 to &amp;H5E5 cover the four whole-percent bars 1, 2, 4
    ''' and 3. &amp;H7F7 to &amp;H7FA cover the hundredth-scaled bars 6, 7, 12 and 11. &amp;H7FF to
    ''' &amp;H802 cover bars 9, 10, 8 and 5.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar11.Value
        Define.ComCmd.WriteJZData = &H7FA
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar6.Value
        Define.ComCmd.WriteJZData = &H7F7
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar7.Value
        Define.ComCmd.WriteJZData = &H7F8
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar12.Value
        Define.ComCmd.WriteJZData = &H7F9
    End Sub

    ''' <summary>
    ''' Sends HScrollBar8, a whole-percent bar, under &amp;H801, between the tenth-scaled
    ''' HScrollBar10 (&amp;H800) and HScrollBar5 (&amp;H802).
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar8.Value
        Define.ComCmd.WriteJZData = &H801
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar9.Value
        Define.ComCmd.WriteJZData = &H7FF
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar10.Value
        Define.ComCmd.WriteJZData = &H800
    End Sub
    ''' <summary>
    ''' HScrollBar5 holds tenths, so a label showing 3.7 % is sent as 37.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Define.JZDataBuf = New UInt16(0) {}
        Define.JZDataBuf(0) = HScrollBar5.Value
        Define.ComCmd.WriteJZData = &H802
    End Sub

    ''' <summary>
    ''' Loads IndataConfigSync entries 5 to 8, 24 to 27 and 32 to 35 into the bars. Assigning a
    ''' value outside a bar's Minimum to Maximum range throws ArgumentOutOfRangeException. That
    ''' would stop Load, or the Enabled handler, partway through the list.
    ''' </summary>
    Private Sub ReadValue()
        HScrollBar1.Value = Define.IndataConfigSync(5)
        HScrollBar2.Value = Define.IndataConfigSync(6)

        HScrollBar6.Value = Define.IndataConfigSync(24)
        HScrollBar7.Value = Define.IndataConfigSync(25)
        HScrollBar9.Value = Define.IndataConfigSync(32)
        HScrollBar10.Value = Define.IndataConfigSync(33)
        HScrollBar4.Value = Define.IndataConfigSync(7)
        HScrollBar3.Value = Define.IndataConfigSync(8)
        HScrollBar12.Value = Define.IndataConfigSync(26)
        HScrollBar11.Value = Define.IndataConfigSync(27)
        HScrollBar8.Value = Define.IndataConfigSync(34)
        HScrollBar5.Value = Define.IndataConfigSync(35)
    End Sub
    ''' <summary>
    ''' Mirrors ReadValue index for index, so a write followed by a read puts every bar back where
    ''' it was. If one pairing changes, the other must change with it, or values will move between
    ''' settings.
    ''' </summary>
    Private Sub WriteValue()
        Define.IndataConfigSync(5) = HScrollBar1.Value
        Define.IndataConfigSync(6) = HScrollBar2.Value

        Define.IndataConfigSync(24) = HScrollBar6.Value
        Define.IndataConfigSync(25) = HScrollBar7.Value
        Define.IndataConfigSync(32) = HScrollBar9.Value
        Define.IndataConfigSync(33) = HScrollBar10.Value
        Define.IndataConfigSync(7) = HScrollBar4.Value
        Define.IndataConfigSync(8) = HScrollBar3.Value
        Define.IndataConfigSync(26) = HScrollBar12.Value
        Define.IndataConfigSync(27) = HScrollBar11.Value
        Define.IndataConfigSync(34) = HScrollBar8.Value
        Define.IndataConfigSync(35) = HScrollBar5.Value
    End Sub
End Class
