''' <summary>
''' Edits generator under- and over-frequency settings stored in the shared Define.IndataConfig word
''' array. Seven scroll bars hold values in tenths of a hertz, and three check boxes map to bits 4
''' to 6 of word 48. Load sets the captions, then ReadValue copies the config into the controls.
''' WriteValue copies the controls back on close, and on an Enabled change when Define.ReadWriteFlag
''' is False. Each bar's change handler refreshes its readout and passes all seven bars to
''' Common.Compare_HscrollBar1.
''' </summary>
Public Class Frm_GENS_Freq_Alarm

    ''' <summary>
    ''' This runs on both enable and disable, and only Define.ReadWriteFlag chooses whether to
    ''' reload or to store.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_GENS_Freq_Alarm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' ReadValue runs last, and its value assignments fire the bar handlers, so the Hz readouts are
    ''' filled during load as well.
    ''' </summary>
    Private Sub Frm_GENS_Freq_Alarm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        LoadData()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Both the combo box and CheckBox1 are hidden, and neither is read or written by ReadValue or
    ''' WriteValue.
    ''' </summary>
    Private Sub LoadData()
        ComboBox1.Items.Add("50Hz norm / 60Hz alt")
        ComboBox1.Items.Add("60Hz norm / 50Hz alt")
        ComboBox1.Visible = False
        CheckBox1.Visible = False
    End Sub

    Private Sub Linguister()
        If (Define.LanguageSoft = Define.Language.China) Then
            Frame2_32.Text = "发电欠频设置"
            Frame2_35.Text = "带载频率"
            Frame2_36.Text = "发电过频设置"
            Frame2_38.Text = "停机"
            hide_Check_1.Text = "停机"
            hide_Check_2.Text = "警告"
            hide_Check_3.Text = "警告"
            CheckBox1.Text = "备用频率选择"
            Label2.Text = "额定频率"
            Label2_1.Text = "欠频停机阈值"
            Label2_2.Text = "欠频警告阈值"
            Label2_3.Text = "带载频率"
            Label2_4.Text = "过频警告返回阈值"
            Label2_5.Text = "过频警告阈值"
            Label2_6.Text = "过频停机阈值"
            Label2_7.Text = "注意：带载频率点也是警告返回点，而且直到发电频率大于带载频率时才发出合闸命令"
            GroupBox1.Text = "发电额定频率"
        End If
    End Sub

    ''' <summary>
    ''' Setting each Value raises ValueChanged, so Compare_HscrollBar1 runs while the bars are still
    ''' being filled and StopCompare is False. The flag turns True only after every control is
    ''' loaded.
    ''' </summary>
    Private Sub ReadValue()
        Define.StopCompare = False

        Gen_OFSet_0.Value = Define.IndataConfig(182) '过频警告返回阀值
        Gen_OFSet_1.Value = Define.IndataConfig(32) '过频警告阀值
        Gen_OFSet_2.Value = Define.IndataConfig(33) '过频停机阀值

        Gen_UFSet_0.Value = Define.IndataConfig(30) '欠频停机阀值
        Gen_UFSet_1.Value = Define.IndataConfig(31) '欠频警告阀值
        Gen_UFSet_2.Value = Define.IndataConfig(181) '带载频率阀值

        Gen_FSet.Value = Define.IndataConfig(281) '发电额定频率
        ' Bit n is read by shifting right n places and taking Mod 2. For example, a word value of
        ' 48 (binary 110000) gives bits 4 and 5 set and bit 6 clear, so boxes 1 and 2 are checked.
        ' CheckedChanged fires only if the state differs from the current one.
        hide_Check_1.Checked = ((Define.IndataConfig(48) >> 4) Mod 2) <> 0
        hide_Check_2.Checked = ((Define.IndataConfig(48) >> 5) Mod 2) <> 0
        hide_Check_3.Checked = ((Define.IndataConfig(48) >> 6) Mod 2) <> 0
        Define.StopCompare = True
    End Sub

    ''' <summary>
    ''' Uses the same indices as ReadValue, and CUShort turns each bar value into an unsigned 16-bit
    ''' word.
    ''' </summary>
    Private Sub WriteValue()
        Define.IndataConfig(182) = CUShort(Gen_OFSet_0.Value) '过频警告返回阀值
        Define.IndataConfig(32) = CUShort(Gen_OFSet_1.Value) '过频警告阀值
        Define.IndataConfig(33) = CUShort(Gen_OFSet_2.Value) '过频停机阀值

        Define.IndataConfig(30) = CUShort(Gen_UFSet_0.Value) '欠频停机阀值
        Define.IndataConfig(31) = CUShort(Gen_UFSet_1.Value) '欠频警告阀值
        Define.IndataConfig(181) = CUShort(Gen_UFSet_2.Value) '带载频率阀值

        Define.IndataConfig(281) = CUShort(Gen_FSet.Value) '发电额定频率
        ' Each BitSet result is stored before the next call, so the three bit updates build on the
        ' same word in turn.
        Define.IndataConfig(48) = Common.BitSet(hide_Check_1.Checked, Define.IndataConfig(48), 4)
        Define.IndataConfig(48) = Common.BitSet(hide_Check_2.Checked, Define.IndataConfig(48), 5)
        Define.IndataConfig(48) = Common.BitSet(hide_Check_3.Checked, Define.IndataConfig(48), 6)
    End Sub

    ''' <summary>
    ''' Only this bar and Gen_UFSet_1 also handle Scroll, so a drag can run this handler for both
    ''' events.
    ''' </summary>
    Private Sub Gen_UFSet_0_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_UFSet_0.Scroll, Gen_UFSet_0.ValueChanged
        ' Values are tenths of a hertz, so 495 / 10 displays as "49.5Hz". Every handler passes the
        ' moved bar first, then the seven bars in one fixed order.
        Gen_UFSet_label_0.Text = Gen_UFSet_0.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_UFSet_0, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_UFSet_1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_UFSet_1.Scroll, Gen_UFSet_1.ValueChanged
        Gen_UFSet_label_1.Text = Gen_UFSet_1.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_UFSet_1, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_UFSet_2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_UFSet_2.ValueChanged
        Gen_UFSet_label_2.Text = Gen_UFSet_2.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_UFSet_2, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_FSet_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_FSet.ValueChanged
        Gen_FSet_label.Text = Gen_FSet.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_FSet, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_OFSet_0_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_OFSet_0.ValueChanged
        Gen_OFSet_label_0.Text = Gen_OFSet_0.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_OFSet_0, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_OFSet_1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_OFSet_1.ValueChanged
        Gen_OFSet_label_1.Text = Gen_OFSet_1.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_OFSet_1, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    Private Sub Gen_OFSet_2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_OFSet_2.ValueChanged
        Gen_OFSet_label_2.Text = Gen_OFSet_2.Value / 10 & "Hz"
        Common.Compare_HscrollBar1(Gen_OFSet_2, Gen_UFSet_0, Gen_UFSet_1, Gen_UFSet_2, Gen_FSet, Gen_OFSet_0, Gen_OFSet_1, Gen_OFSet_2, Nothing)
    End Sub

    ''' <summary>
    ''' Box 1 shows or hides the Gen_UFSet_0 row, and box 2 the Gen_UFSet_1 row. Hidden bars keep
    ''' their values and are still stored by WriteValue.
    ''' </summary>
    Private Sub hide_Check_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_1.CheckedChanged
        Gen_UFSet_label_0.Visible = hide_Check_1.Checked
        Gen_UFSet_0.Visible = hide_Check_1.Checked
        Label2_1.Visible = hide_Check_1.Checked
    End Sub

    Private Sub hide_Check_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_2.CheckedChanged
        Gen_UFSet_label_1.Visible = hide_Check_2.Checked
        Gen_UFSet_1.Visible = hide_Check_2.Checked
        Label2_2.Visible = hide_Check_2.Checked
    End Sub

    ''' <summary>
    ''' This box controls two rows at once, Gen_OFSet_0 and Gen_OFSet_1, while Gen_OFSet_2 stays
    ''' visible.
    ''' </summary>
    Private Sub hide_Check_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_3.CheckedChanged
        Gen_OFSet_label_0.Visible = hide_Check_3.Checked
        Gen_OFSet_0.Visible = hide_Check_3.Checked
        Label2_4.Visible = hide_Check_3.Checked
        Gen_OFSet_label_1.Visible = hide_Check_3.Checked
        Gen_OFSet_1.Visible = hide_Check_3.Checked
        Label2_5.Visible = hide_Check_3.Checked
    End Sub

End Class
