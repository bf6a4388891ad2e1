''' <summary>
''' Edits temperature-sensor settings kept in the shared IndataConfig word array. On load it sets
''' captions, fills the type and action lists, then copies config words into the controls. Closing
''' the form, or an enabled change with ReadWriteFlag False, writes the controls back, while an
''' enabled change with ReadWriteFlag True reloads them. Each threshold change shows the value in °C
''' and °F and passes all five threshold controls to Compare_HscrollBar1. StopCompare is False while
''' ReadValue fills the controls and True afterwards.
''' </summary>
Public Class Frm_Input_Analogue_Temp1

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Nothing is read or written while Frm_curve exists.
        If Frm_curve.Created = True Then Exit Sub
        ' ReadWriteFlag picks the direction: True refreshes the controls from IndataConfig, False
        ' saves the controls into it.
        If ReadWriteFlag = True Then
            Call ReadValue()
        Else
            Call WriteValue()
        End If
    End Sub
    Private Sub Frm_Input_Analogue_Temp1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub
    ''' <summary>
    ''' LoadData must run before ReadValue, because setting SelectedIndex beyond the current item
    ''' count throws.
    ''' </summary>
    Private Sub Frm_Input_Analogue_Temp1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Linguister()
        Call LoadData()
        Call ReadValue()
    End Sub

    Private Sub LoadData()
        Dim i As Integer
        Dim Wt(Initial_Value.WT_Type_1.Length - 1) As String
        If LanguageSoft = Language.China Then
            For i = 0 To Initial_Value.WT_Type_1.Length - 1
                ' Each entry starts with its zero-padded index, e.g. index 7 becomes "007  " plus
                ' the name, so the list position matches the stored code.
                Wt(i) = Format(i, "000") & "  " & Initial_Value.WT_Type_1(i)
            Next
            _Edit_TemIn_Combo_0.Items.AddRange(Wt)

            ' Item order sets the stored code for word 157: index 0 is warn, index 1 is none.
            ComboBox1.Items.Add("警告")
            ComboBox1.Items.Add("无")

        Else
            For i = 0 To Initial_Value.WT_Type_1_E.Length - 1
                Wt(i) = Format(i, "000") & "  " & Initial_Value.WT_Type_1_E(i)
            Next
            _Edit_TemIn_Combo_0.Items.AddRange(Wt)

            ComboBox1.Items.Add("Warn")
            ComboBox1.Items.Add("Not")

        End If
    End Sub

    Private Sub Linguister()
        ' Only the Chinese captions are set here; in any other language the designer texts stay.
        If LanguageSoft = Language.China Then
            _Frame2_10.Text = "温度"
            _Frame2_12.Text = "停机"
            _Label2_12.Text = "类型"
            _Label2_126.Text = "警告返回值"
            _Label2_127.Text = "警告阈值"
            _Label2_128.Text = "停机阈值"
            _hide_Check_7.Text = "警告"
            CheckBox1.Text = "低水温报警"
            Label2.Text = "警告返回阈值"
            Label1.Text = "警告阈值"
            Label5.Text = "温度传感器开路动作选择"
        End If

    End Sub

    Private Sub ReadValue()
        StopCompare = False

        _Edit_TemIn_Combo_0.SelectedIndex = IndataConfig(87)
        _TInSet_Alarm_0.Value = IndataConfig(170)
        _TInSet_Alarm_1.Value = IndataConfig(3)
        _TInSet_Alarm_2.Value = IndataConfig(4)

        ' Assigning Value raises the ValueChanged handlers below, so labels update as values load.
        HScrollBar2.Value = IndataConfig(154)
        HScrollBar1.Value = IndataConfig(155)
        ' Shifting right and taking Mod 2 isolates one bit: for a word of 6144, >>11 gives 3, so
        ' bit 11 is set, and >>12 gives 1, so bit 12 is set too.
        _hide_Check_7.Checked = CBool((IndataConfig(49) >> 11) Mod 2)
        CheckBox1.Checked = CBool((IndataConfig(49) >> 12) Mod 2)

        ComboBox1.SelectedIndex = IndataConfig(157)

        StopCompare = True
    End Sub
    Private Sub WriteValue()
        ' SelectedIndex must be 0 or more here, since -1 cannot convert to UShort.
        IndataConfig(87) = CUShort(_Edit_TemIn_Combo_0.SelectedIndex)
        IndataConfig(170) = CUShort(_TInSet_Alarm_0.Value)
        IndataConfig(3) = CUShort(_TInSet_Alarm_1.Value)
        IndataConfig(4) = CUShort(_TInSet_Alarm_2.Value)

        IndataConfig(154) = CUShort(HScrollBar2.Value)
        IndataConfig(155) = CUShort(HScrollBar1.Value)
        ' BitSet gets the flag, the current word and the bit position, and its result replaces
        ' word 49; the next line then starts from that updated word.
        IndataConfig(49) = BitSet(_hide_Check_7.Checked, IndataConfig(49), 11)
        IndataConfig(49) = BitSet(CheckBox1.Checked, IndataConfig(49), 12)

        IndataConfig(157) = CUShort(ComboBox1.SelectedIndex)

    End Sub

    Private Sub _TInSet_Alarm_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _TInSet_Alarm_0.ValueChanged
        ' Fahrenheit is truncated by Int: 85 °C gives 185 °F, and 37 °C gives 98.6, shown as 98.
        _TInSet_Alarm_label_0.Text = _TInSet_Alarm_0.Value & "°C        " & Int((_TInSet_Alarm_0.Value * 9) / 5 + 32) & "°F"
        ' The first argument is the control that changed; the other five are always passed in the
        ' same fixed order.
        Compare_HscrollBar1(_TInSet_Alarm_0, HScrollBar2, HScrollBar1, _TInSet_Alarm_0, _TInSet_Alarm_1, _TInSet_Alarm_2)

    End Sub

    Private Sub _TInSet_Alarm_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _TInSet_Alarm_1.ValueChanged
        _TInSet_Alarm_label_1.Text = _TInSet_Alarm_1.Value & "°C        " & Int((_TInSet_Alarm_1.Value * 9) / 5 + 32) & "°F"
        Compare_HscrollBar1(_TInSet_Alarm_1, HScrollBar2, HScrollBar1, _TInSet_Alarm_0, _TInSet_Alarm_1, _TInSet_Alarm_2)

    End Sub

    Private Sub _TInSet_Alarm_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _TInSet_Alarm_2.ValueChanged
        _TInSet_Alarm_label_2.Text = _TInSet_Alarm_2.Value & "°C        " & Int((_TInSet_Alarm_2.Value * 9) / 5 + 32) & "°F"
        Compare_HscrollBar1(_TInSet_Alarm_2, HScrollBar2, HScrollBar1, _TInSet_Alarm_0, _TInSet_Alarm_1, _TInSet_Alarm_2)

    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Me.Label4.Text = HScrollBar2.Value & "°C        " & Int((HScrollBar2.Value * 9) / 5 + 32) & "°F"
        Compare_HscrollBar1(HScrollBar2, HScrollBar2, HScrollBar1, _TInSet_Alarm_0, _TInSet_Alarm_1, _TInSet_Alarm_2)

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Me.Label3.Text = HScrollBar1.Value & "°C        " & Int((HScrollBar1.Value * 9) / 5 + 32) & "°F"

        Compare_HscrollBar1(HScrollBar1, HScrollBar2, HScrollBar1, _TInSet_Alarm_0, _TInSet_Alarm_1, _TInSet_Alarm_2)

    End Sub
    Private Sub _hide_Check_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _hide_Check_7.CheckedChanged
        ' The threshold panel is shown only while the warning flag is checked.
        Panel2.Visible = _hide_Check_7.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Visible = CheckBox1.Checked
    End Sub

    Private Sub _TemCurve_Command_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _TemCurve_Command_0.Click
        ' These shared values are set before Show so they are in place when Frm_curve opens.
        Curve_Type = 1
        If LanguageSoft = Language.China Then
            Curve_Caption = "温度传感器"
        Else
            Curve_Caption = "Temperature sensor"
        End If
        Curve_CommBox = _Edit_TemIn_Combo_0
        Frm_curve.Show()

    End Sub

End Class
