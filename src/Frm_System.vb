''' <summary>
''' Edits one block of the shared Define.IndataConfig array through form controls, each tied to a
''' fixed slot. Load sets the language texts, fills the two action lists, then copies slot values
''' into the controls. WriteValue copies them back on close, or when Enabled changes while
''' Define.ReadWriteFlag is False; with the flag True, the form reloads instead. Scroll bar handlers
''' keep their labels current, and checkbox handlers enable or hide the panels those boxes switch
''' on.
''' </summary>
Public Class Frm_System

    ''' <summary>
    ''' Fires on both enabling and disabling. The direction is chosen only by Define.ReadWriteFlag,
    ''' not by the new Enabled state.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            Call ReadValue()
        Else
            Call WriteValue()
        End If

    End Sub

    ''' <summary>
    ''' Saves on every close, so edits reach the array even if the form was never disabled.
    ''' </summary>
    Private Sub Frm_System_Current_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
   Handles Me.FormClosed
        Call WriteValue()
    End Sub

    ''' <summary>
    ''' Order matters: LoadData must fill the combo boxes before ReadValue sets their SelectedIndex,
    ''' which would otherwise be out of range.
    ''' </summary>
    Private Sub Frm_System_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Linguister()
        Call LoadData()
        Call ReadValue()
    End Sub

    ''' <summary>
    ''' Both lists get the same three actions in the same order, because WriteValue stores the
    ''' selected position rather than the text. Reordering the items changes what stored values
    ''' mean.
    ''' </summary>
    Private Sub LoadData()
        If Define.LanguageSoft = Define.Language.China Then
            ComboBox1.Items.Add("警告")
            ComboBox1.Items.Add("停机")
            ComboBox1.Items.Add("跳闸")
            ComboBox2.Items.Add("警告")
            ComboBox2.Items.Add("停机")
            ComboBox2.Items.Add("跳闸")
        Else

            ComboBox1.Items.Add("Warning")
            ComboBox1.Items.Add("Shutdown")
            ComboBox1.Items.Add("Electrical trip")
            ComboBox2.Items.Add("Warning")
            ComboBox2.Items.Add("Shutdown")
            ComboBox2.Items.Add("Electrical trip")
        End If
    End Sub

    ''' <summary>
    ''' Only the Chinese setting is handled; for any other language the designer texts stay.
    ''' </summary>
    Private Sub Linguister()

        If Define.LanguageSoft = Define.Language.China Then
            Me.Frame1.Text = "最小并机机组"
            Me.GroupBox1.Text = "发电功率不足"
            Me.Label21.Text = "最小并机机组数量"
            Me.Label22.Text = "延时"
            Me.Label23.Text = "动作"
            Me.Label24.Text = "延时"
            Me.Label25.Text = "动作"
            Me.Label26.Text = "负载CT初级电流"
            Me.Label27.Text = "负载CT位置"
            Me.Label28.Text = "最小打开市电开关功率大小"
            Me.Label29.Text = "电池欠压值"
            Me.Label30.Text = "电池欠压返回值"
            Me.Label31.Text = "电池过压返回值"
            Me.Label32.Text = "电池过压值"
            Me.CheckBox1.Text = "负载CT"
            Me.CheckBox2.Text = "电池欠压"
            Me.CheckBox3.Text = "电池过压"
            Me.RadioButton1.Text = "母排"
            Me.RadioButton2.Text = "市电"
        End If
    End Sub

    ''' <summary>
    ''' Every stored value must lie inside its control's range. A value outside a scroll bar's or
    ''' the NumericUpDown's Minimum and Maximum, or a combo index beyond the three items, throws.
    ''' </summary>
    Private Sub ReadValue()
        ' Held False while the controls are filled, which fires the ValueChanged handlers below.
        ' It is set back to True once everything is loaded.
        Define.StopCompare = False
        NumericUpDown1.Value = CInt(Define.IndataConfig(339))
        HScrollBar1.Value = CInt(Define.IndataConfig(341))
        HScrollBar2.Value = CInt(Define.IndataConfig(363))
        HScrollBar3.Value = CInt(Define.IndataConfig(365))
        HScrollBar4.Value = CInt(Define.IndataConfig(367))
        HScrollBar5.Value = CInt(Define.IndataConfig(369))
        HScrollBar6.Value = CInt(Define.IndataConfig(370))
        HScrollBar7.Value = CInt(Define.IndataConfig(373))
        HScrollBar8.Value = CInt(Define.IndataConfig(372))
        ComboBox1.SelectedIndex = Define.IndataConfig(340)
        ComboBox2.SelectedIndex = Define.IndataConfig(342)
        CheckBox1.Checked = (Define.IndataConfig(364) <> 0)
        CheckBox2.Checked = (Define.IndataConfig(368) <> 0)
        CheckBox3.Checked = (Define.IndataConfig(371) <> 0)

        ' The first option is selected only when slot 366 is exactly 0; any other value selects
        ' the second.
        If Define.IndataConfig(366) = 0 Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If
        ' Labels are refreshed here too, because assigning a scroll bar the value it already has
        ' raises no ValueChanged.
        Label18.Text = Common.DisTime(HScrollBar1.Value, 1)
        Label10.Text = Common.DisTime(HScrollBar2.Value, 1)
        Label15.Text = (HScrollBar3.Value).ToString & "A"
        Label14.Text = (HScrollBar4.Value).ToString & "kW"
        ' Voltage bars hold tenths of a volt: a value of 245 shows as 24.5V DC.
        Label7.Text = Format(HScrollBar5.Value / 10, "0.0").ToString & "V DC"
        Label2.Text = Format(HScrollBar6.Value / 10, "0.0").ToString & "V DC"
        Label11.Text = Format(HScrollBar7.Value / 10, "0.0").ToString & "V DC"
        Label5.Text = Format(HScrollBar8.Value / 10, "0.0").ToString & "V DC"
        ' Set directly because CheckBox2 and CheckBox3 react to Click, which programmatic Checked
        ' changes do not raise.
        Panel6.Enabled = CheckBox1.Checked
        GroupBox5.Visible = Not (CheckBox1.Checked)

        Panel5.Enabled = CheckBox2.Checked
        Panel4.Enabled = CheckBox3.Checked
        Define.StopCompare = True
    End Sub

    ''' <summary>
    ''' Writes each control back to the slot ReadValue read it from, including HScrollBar7 to 373
    ''' and HScrollBar8 to 372.
    ''' </summary>
    Private Sub WriteValue()
        Define.IndataConfig(339) = NumericUpDown1.Value
        Define.IndataConfig(341) = HScrollBar1.Value
        Define.IndataConfig(363) = HScrollBar2.Value
        Define.IndataConfig(365) = HScrollBar3.Value
        Define.IndataConfig(367) = HScrollBar4.Value
        Define.IndataConfig(369) = HScrollBar5.Value
        Define.IndataConfig(370) = HScrollBar6.Value
        Define.IndataConfig(373) = HScrollBar7.Value
        Define.IndataConfig(372) = HScrollBar8.Value
        Define.IndataConfig(340) = ComboBox1.SelectedIndex
        Define.IndataConfig(342) = ComboBox2.SelectedIndex
        Define.IndataConfig(364) = IIf(CheckBox1.Checked, 1, 0)
        Define.IndataConfig(368) = IIf(CheckBox2.Checked, 1, 0)
        Define.IndataConfig(371) = IIf(CheckBox3.Checked, 1, 0)
        ' If neither option is checked, slot 366 keeps its previous value.
        If (RadioButton1.Checked = True) Then
            Define.IndataConfig(366) = 0
        ElseIf (RadioButton2.Checked = True) Then
            Define.IndataConfig(366) = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs on CheckedChanged, so it also fires when ReadValue sets the box. GroupBox5 shows only
    ''' while the box is cleared.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel6.Enabled = CheckBox1.Checked
        GroupBox5.Visible = Not (CheckBox1.Checked)
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar1.ValueChanged
        Label18.Text = Common.DisTime(HScrollBar1.Value, 1)
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar2.ValueChanged
        Label10.Text = Common.DisTime(HScrollBar2.Value, 1)
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar3.ValueChanged
        Label15.Text = (HScrollBar3.Value).ToString & "A"
    End Sub

    Private Sub HScrollBar4_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar4.ValueChanged
        Label14.Text = (HScrollBar4.Value).ToString & "kW"
    End Sub

    Private Sub HScrollBar5_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar5.ValueChanged
        Label7.Text = Format(HScrollBar5.Value / 10, "0.0").ToString & "V DC"
        ' Each voltage handler passes the bar that moved first, then all four voltage bars in a
        ' fixed order, with the unused slots left as Nothing.
        Common.Compare_HscrollBar1(HScrollBar5, HScrollBar5, HScrollBar6, HScrollBar7, HScrollBar8, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub HScrollBar6_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar6.ValueChanged
        Label2.Text = Format(HScrollBar6.Value / 10, "0.0").ToString & "V DC"
        Common.Compare_HscrollBar1(HScrollBar6, HScrollBar5, HScrollBar6, HScrollBar7, HScrollBar8, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub HScrollBar7_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar7.ValueChanged
        Label11.Text = Format(HScrollBar7.Value / 10, "0.0").ToString & "V DC"
        Common.Compare_HscrollBar1(HScrollBar7, HScrollBar5, HScrollBar6, HScrollBar7, HScrollBar8, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub HScrollBar8_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar8.ValueChanged
        Label5.Text = Format(HScrollBar8.Value / 10, "0.0").ToString & "V DC"
        Common.Compare_HscrollBar1(HScrollBar8, HScrollBar5, HScrollBar6, HScrollBar7, HScrollBar8, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Click fires only on user action, which is why ReadValue sets Panel5 itself.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Panel5.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Panel4.Enabled = CheckBox3.Checked
    End Sub
End Class
