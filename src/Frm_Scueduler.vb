''' <summary>
''' Edits scheduler settings held in four IndataConfig words, 200 to 203, by packing each control's
''' state into bytes. Load sets captions, fills the weekday list and then reads the words into the
''' controls; closing the form writes them back. When the form's enabled state changes,
''' ReadWriteFlag decides whether the controls are refreshed from the words or saved into them. Word
''' 201 holds either a weekday code (below 128) or a monthly value (128 and up), and the two option
''' buttons switch which control is active.
''' </summary>
Public Class Frm_Scueduler

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag = True Then
            'Readvalue
            ReadValue()
        Else
            'Writevalue
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Scueduler_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Writevalue
        WriteValue()
    End Sub

    Private Sub Frm_Scueduler_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        LoadData()
        ' The weekday list must be filled before reading, because ReadValue sets its
        ' SelectedIndex.
        ReadValue()
    End Sub

    Private Sub LoadData()
        If LanguageSoft = Language.China Then
            _Edit_Day_Combo_0.Items.Add("星期日")
            _Edit_Day_Combo_0.Items.Add("星期一")
            _Edit_Day_Combo_0.Items.Add("星期二")
            _Edit_Day_Combo_0.Items.Add("星期三")
            _Edit_Day_Combo_0.Items.Add("星期四")
            _Edit_Day_Combo_0.Items.Add("星期五")
            _Edit_Day_Combo_0.Items.Add("星期六")
        Else
            ' Item order matters: the index plus 48 is the stored weekday code, so Sunday is 48.
            _Edit_Day_Combo_0.Items.Add("Sunday")
            _Edit_Day_Combo_0.Items.Add("Monday")
            _Edit_Day_Combo_0.Items.Add("Tuesday")
            _Edit_Day_Combo_0.Items.Add("Wednesday")
            _Edit_Day_Combo_0.Items.Add("Thursday")
            _Edit_Day_Combo_0.Items.Add("Friday")
            _Edit_Day_Combo_0.Items.Add("Saturday")
        End If
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Define.Language.China Then
            CheckBox1.Text = "调度"
            _hide_Check_25.Text = "允许带载"
            _Frame2_112.Text = "选项"
            _Option1_0.Text = "每星期开机一次"
            _Option1_1.Text = "每月开机一次"
            _Label2_84.Text = "起动时间"
            _Label2_85.Text = "持续运行时间"
        End If
    End Sub

    Private Sub ReadValue()
        Dim start_time As Date
        'READ VALUE
        CheckBox1.Checked = CBool((IndataConfig(200) >> 8) And &HFF)
        _hide_Check_25.Checked = CBool(IndataConfig(200) And &HFF)
        _Option1_0.Checked = CBool(IIf(IndataConfig(201) < 128, True, False))
        _Option1_1.Checked = CBool(IIf(IndataConfig(201) < 128, False, True))
        ' Below 128 the word is a weekday code, so 51 selects index 3, Wednesday.
        _Edit_Day_Combo_0.SelectedIndex = IIf(IndataConfig(201) < 128, IndataConfig(201) - 48, 0)
        ' At 128 or above, the remainder is the monthly value, so 130 gives 2; weekly mode shows
        ' 1.
        NumericUpDown1.Value = IIf(IndataConfig(201) < 128, 1, IndataConfig(201) - 128)

        Dim wValue As UInt16
        wValue = IndataConfig(202)
        ' Only the hour (high byte) and minute (low byte) count; the date is a fixed carrier for
        ' the picker.
        start_time = CDate(New Date(2001, 1, 1, CInt((wValue >> 8) And &HFF), CInt(wValue And &HFF), 0))
        DateTimePicker1.Value = CDate(start_time)

        wValue = IndataConfig(203)
        start_time = CDate(New Date(2001, 1, 1, CInt((wValue >> 8) And &HFF), CInt(wValue And &HFF), 0))
        DateTimePicker2.Value = CDate(start_time)

    End Sub

    Private Sub WriteValue()
        'Write Value
        IndataConfig(200) = CType((IIf(CheckBox1.Checked, 1, 0) << 8) + IIf(_hide_Check_25.Checked, 1, 0), UInt16)
        If _Option1_0.Checked = True Then
            ' Stores the weekday as 48 plus its index, the inverse of the read.
            IndataConfig(201) = CType(_Edit_Day_Combo_0.SelectedIndex + 48, UInt16)
        Else
            IndataConfig(201) = (NumericUpDown1.Value + 128)
        End If

        Dim start_time As Date
        start_time = CDate(DateTimePicker1.Value)
        ' Packs hour and minute into one word, so 14:30 becomes 14*256+30 = 3614.
        IndataConfig(202) = CType((start_time.Hour << 8) + start_time.Minute, UInt16)

        start_time = CDate(DateTimePicker2.Value)
        IndataConfig(203) = CType((start_time.Hour << 8) + start_time.Minute, UInt16)
    End Sub

    Private Sub _Option1_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_0.CheckedChanged
        _Edit_Day_Combo_0.Enabled = _Option1_0.Checked
        ' Only one of the day list and the monthly count is editable at a time.
        NumericUpDown1.Enabled = IIf(_Option1_0.Checked = True, False, True)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The schedule options panel is shown only while scheduling is checked.
        Panel2.Visible = CheckBox1.Checked
    End Sub
End Class
