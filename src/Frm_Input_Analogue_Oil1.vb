''' <summary>
''' A settings form for an analogue oil pressure input that copies fields of the shared
''' Define.IndataConfig array into its controls and back. Load sets the captions and fills the lists
''' before reading values. Each Enabled change reads or writes depending on Define.ReadWriteFlag,
''' and closing always writes. Three threshold controls show their value in Bar, Psi and KPa and are
''' cross-checked through Common.Compare_HscrollBar1. A button passes the type list to Frm_curve.
''' </summary>
Public Class Frm_Input_Analogue_Oil1

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' While Frm_curve exists, enabling or disabling this form copies nothing in either
        ' direction.
        If Frm_curve.Created = True Then Exit Sub
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Input_Analogue_Oil1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Input_Analogue_Oil1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' The combo boxes must be filled before ReadValue sets their SelectedIndex, or the index
        ' would be out of range.
        LoadData()
        ReadValue()
    End Sub

    Private Sub LoadData()
        Dim str(Initial_Value.OP_Type_1.Length - 1) As String
        Dim i As Integer

        If (Define.LanguageSoft = Define.Language.China) Then
            For i = 0 To Initial_Value.OP_Type_1.Length - 1
                ' Each entry is prefixed with its zero-padded index, so index 5 becomes "005"
                ' followed by two spaces and the name.
                str(i) = Format(i, "000") & "  " & Initial_Value.OP_Type_1(i)
            Next
            _Edit_OilIn_Combo_0.Items.AddRange(str)
            ' The item order gives the stored code for IndataConfig(156): 0 warns, 1 shuts down
            ' and 2 does nothing.
            ComboBox1.Items.Add("警告")
            ComboBox1.Items.Add("停机")
            ComboBox1.Items.Add("无")
        Else
            For i = 0 To Initial_Value.OP_Type_1_E.Length - 1
                str(i) = Format(i, "000") & "  " & Initial_Value.OP_Type_1_E(i)
            Next
            _Edit_OilIn_Combo_0.Items.AddRange(str)
            ComboBox1.Items.Add("Warn")
            ComboBox1.Items.Add("Shutdown")
            ComboBox1.Items.Add("Not")
        End If
    End Sub

    Private Sub Linguister()
        ' Only the Chinese captions are set here; otherwise the designer text stays.
        If (Define.LanguageSoft = Define.Language.China) Then
            _Frame2_7.Text = "油压"
            _Label2_11.Text = "类型"
            _Label2_125.Text = "警告阈值"
            _Label2_124.Text = "警告返回值"
            _Label2_123.Text = "停机阈值"
            _hide_Check_6.Text = "警告"
            CheckBox1.Text = "停机"
            Label1.Text = "油压传感器开路动作选择"
        End If

    End Sub

    Private Sub ReadValue()
        ' StopCompare is held False while stored values are loaded, because setting each control
        ' raises its ValueChanged handler.
        Define.StopCompare = False
        _Edit_OilIn_Combo_0.SelectedIndex = Define.IndataConfig(54) '类型

        _OPInSet_Alarm_0.Value = Define.IndataConfig(2)
        _OPInSet_Alarm_1.Value = Define.IndataConfig(1)
        _OPInSet_Alarm_2.Value = Define.IndataConfig(169)
        ComboBox1.SelectedIndex = Define.IndataConfig(156)

        ' Word 49 packs flags: bit 10 enables the warning and bit 9 enables shutdown. For example,
        ' 1536 has both set, since 1536 >> 10 = 1 and 1536 >> 9 = 3, and 3 Mod 2 = 1.
        _hide_Check_6.Checked = (Define.IndataConfig(49) >> 10) Mod 2
        CheckBox1.Checked = (Define.IndataConfig(49) >> 9) Mod 2

        Define.StopCompare = True

    End Sub

    Private Sub WriteValue()
        Define.IndataConfig(54) = _Edit_OilIn_Combo_0.SelectedIndex

        Define.IndataConfig(2) = _OPInSet_Alarm_0.Value

        Define.IndataConfig(1) = _OPInSet_Alarm_1.Value
        Define.IndataConfig(169) = _OPInSet_Alarm_2.Value
        Define.IndataConfig(156) = ComboBox1.SelectedIndex
        ' Each call starts from the current word 49, so the bit 9 call builds on the result of the
        ' bit 10 call.
        Define.IndataConfig(49) = Common.BitSet(_hide_Check_6.Checked, Define.IndataConfig(49), 10)
        Define.IndataConfig(49) = Common.BitSet(CheckBox1.Checked, Define.IndataConfig(49), 9)

    End Sub

    Private Sub _OPInSet_Alarm_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _OPInSet_Alarm_1.ValueChanged
        ' The value is in KPa, so dividing by 100 gives Bar and multiplying that by 14.5 gives
        ' Psi. For example, 300 shows 3.00 Bar, 43.5 Psi and 300 KPa.
        _OPInSet_Alarm_label_1.Text = Format(_OPInSet_Alarm_1.Value / 100, "##0.00") & " Bar     " & Format(_OPInSet_Alarm_1.Value / 100 * 14.5, "##0.0") & " Psi     " & _OPInSet_Alarm_1.Value & " KPa"
        ' The changed control comes first, followed by all three thresholds. The unused slots are
        ' Nothing.
        Common.Compare_HscrollBar1(_OPInSet_Alarm_1, _OPInSet_Alarm_0, _OPInSet_Alarm_1, _OPInSet_Alarm_2, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _OPInSet_Alarm_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _OPInSet_Alarm_2.ValueChanged
        _OPInSet_Alarm_label_2.Text = Format(_OPInSet_Alarm_2.Value / 100, "##0.00") & " Bar     " & Format(_OPInSet_Alarm_2.Value / 100 * 14.5, "##0.0") & " Psi     " & _OPInSet_Alarm_2.Value & " KPa"
        Common.Compare_HscrollBar1(_OPInSet_Alarm_2, _OPInSet_Alarm_0, _OPInSet_Alarm_1, _OPInSet_Alarm_2, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _OPInSet_Alarm_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _OPInSet_Alarm_0.ValueChanged
        _OPInSet_Alarm_label_0.Text = Format(_OPInSet_Alarm_0.Value / 100, "##0.00") & " Bar     " & Format(_OPInSet_Alarm_0.Value / 100 * 14.5, "##0.0") & " Psi     " & _OPInSet_Alarm_0.Value & " KPa"
        Common.Compare_HscrollBar1(_OPInSet_Alarm_0, _OPInSet_Alarm_0, _OPInSet_Alarm_1, _OPInSet_Alarm_2, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _hide_Check_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _hide_Check_6.CheckedChanged
        ' The warning settings panel is visible only while warning is enabled.
        Panel2.Visible = _hide_Check_6.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Visible = CheckBox1.Checked
    End Sub

    Private Sub _OPCurve_Command_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _OPCurve_Command_0.Click
        Define.Curve_Type = 0
        If (Define.LanguageSoft = Define.Language.China) Then
            Define.Curve_Caption = "油压传感器"
        Else
            Define.Curve_Caption = "Oil presure sensor"
        End If
        ' Frm_curve gets the curve type, caption and type combo box through these shared Define
        ' fields, so they are set before it is shown.
        Define.Curve_CommBox = _Edit_OilIn_Combo_0
        Frm_curve.Show()
    End Sub

End Class
