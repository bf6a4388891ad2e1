''' <summary>
''' Edits the fuel-level analogue input settings held in the shared IndataConfig array: sensor type,
''' alarm action, two pump thresholds, the low-fuel threshold, and two enable bits in word 49. On
''' load, the form fills its language-dependent lists and then ReadValue copies the array into the
''' controls. WriteValue copies the controls back when the form closes. When Enabled changes,
''' ReadWriteFlag decides between ReadValue and WriteValue, but nothing happens while Frm_curve
''' exists. The curve button hands Frm_curve its caption, type and the sensor-type combo through
''' shared Curve_* variables.
''' </summary>
Public Class Frm_Input_Analogue_FuelLevel

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Frm_curve.Created Then
            Exit Sub
        End If
        ' True reloads the controls from IndataConfig, and False stores the control values into
        ' it.
        If ReadWriteFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Input_Analogue_FuelLevel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Input_Analogue_FuelLevel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        ' LoadData must run before ReadValue, because ReadValue sets SelectedIndex on combos that
        ' stay empty until LoadData fills them.
        Call LoadData()
        Call ReadValue()
    End Sub

    Private Sub LoadData()
        Dim i As Integer
        If LanguageSoft = Language.China Then
            Dim num_str(Initial_Value.FuelLevel_Type.Length - 1) As String
            For i = 0 To Initial_Value.FuelLevel_Type.Length - 1
                ' Each item is prefixed with its zero-padded position, e.g. index 7 gives "007  "
                ' plus the type name, so the visible number equals the index stored in
                ' IndataConfig(120).
                num_str(i) = Format(i, "000") + "  " + Initial_Value.FuelLevel_Type(i)
            Next
            _Edit_FuelIn_Combo.Items.AddRange(num_str)

            ' Item order gives the action codes stored in IndataConfig(153): 0 warning, 1
            ' shutdown, 2 trip, in either language.
            ComboBox1.Items.Add("警告")
            ComboBox1.Items.Add("停机")
            ComboBox1.Items.Add("跳闸")
        Else
            Dim num_str(Initial_Value.FuelLevel_Type_E.Length - 1) As String
            For i = 0 To Initial_Value.FuelLevel_Type_E.Length - 1
                num_str(i) = Format(i, "000") + "  " + Initial_Value.FuelLevel_Type_E(i)
            Next
            _Edit_FuelIn_Combo.Items.AddRange(num_str)

            ComboBox1.Items.Add("Warning")
            ComboBox1.Items.Add("Shutdown")
            ComboBox1.Items.Add("Electrical trip")

        End If

    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            _Frame2_13.Text = "液位"
            _Label2_13.Text = "类型"
            _Label2_129.Text = "燃油泵开"
            _Label2_130.Text = "燃油泵关"
            _Label2_131.Text = "低燃油位阈值"
            Label1.Text = "动作"
            _hide_Check_8.Text = "燃油泵控制"
            _hide_Check_9.Text = "低燃油位报警"
        End If
    End Sub

    Private Sub ReadValue()
        ' StopCompare is cleared while the assignments below raise ValueChanged handlers, and is
        ' set again once every control holds its stored value.
        StopCompare = False

        _Edit_FuelIn_Combo.SelectedIndex = IndataConfig(120)
        ComboBox1.SelectedIndex = IndataConfig(153)
        _FuelInSet_Control_0.Value = IndataConfig(198)
        _FuelInSet_Control_1.Value = IndataConfig(199)
        _FuelInSet_Alarm.Value = IndataConfig(5)
        ' Shifting and taking Mod 2 isolates one bit, e.g. word value 24576 gives 24576 >> 13 = 3,
        ' Mod 2 = 1, so checked; 24576 >> 14 = 1, so also checked.
        _hide_Check_8.Checked = (IndataConfig(49) >> 13) Mod 2
        _hide_Check_9.Checked = (IndataConfig(49) >> 14) Mod 2

        StopCompare = True
    End Sub

    Private Sub WriteValue()
        IndataConfig(120) = _Edit_FuelIn_Combo.SelectedIndex
        IndataConfig(153) = ComboBox1.SelectedIndex
        IndataConfig(198) = _FuelInSet_Control_0.Value
        IndataConfig(199) = _FuelInSet_Control_1.Value
        IndataConfig(5) = _FuelInSet_Alarm.Value
        ' Each BitSet result replaces word 49, so the bit-14 call starts from the word already
        ' updated for bit 13.
        IndataConfig(49) = BitSet(_hide_Check_8.Checked, IndataConfig(49), 13)
        IndataConfig(49) = BitSet(_hide_Check_9.Checked, IndataConfig(49), 14)
    End Sub

    Private Sub _FuelInSet_Control_0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _FuelInSet_Control_0.ValueChanged
        _FuelInSet_Control_label_0.Text = _FuelInSet_Control_0.Value & "%"
        ' The changed bar is passed together with both pump bars so they can be compared; the
        ' remaining slots are unused here.
        Compare_HscrollBar1(_FuelInSet_Control_0, _FuelInSet_Control_0, _FuelInSet_Control_1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _FuelInSet_Control_1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _FuelInSet_Control_1.ValueChanged
        _FuelInSet_Control_label_1.Text = _FuelInSet_Control_1.Value & "%"
        Compare_HscrollBar1(_FuelInSet_Control_1, _FuelInSet_Control_0, _FuelInSet_Control_1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _FuelInSet_Alarm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _FuelInSet_Alarm.ValueChanged
        FuelInSet_Alarm_label.Text = _FuelInSet_Alarm.Value & "%"
    End Sub

    Private Sub _hide_Check_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _hide_Check_8.CheckedChanged
        Panel2.Visible = _hide_Check_8.Checked
    End Sub

    Private Sub _hide_Check_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _hide_Check_9.CheckedChanged
        Panel3.Visible = _hide_Check_9.Checked
    End Sub

    Private Sub FuelCurve_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuelCurve_Command.Click

        If LanguageSoft = Language.China Then
            Curve_Caption = "液位传感器"
        Else
            Curve_Caption = "Fuel level sensor"
        End If
        ' These shared values are set before Show so that Frm_curve can read them as it opens.
        Curve_Type = 2
        Curve_CommBox = _Edit_FuelIn_Combo
        Frm_curve.Show()
    End Sub
End Class
