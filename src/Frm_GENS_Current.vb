''' <summary>
''' Windows Forms page for editing generator current protection settings held in the shared
''' IndataConfig array. On load it sets caption text, fills the action lists and copies stored words
''' into scroll bars, numeric boxes, combo boxes and check boxes. Scroll bar handlers rebuild their
''' labels, and several convert a percentage into amps using the full-load current. Values go back
''' into IndataConfig when the form closes, and EnabledChanged either reloads or saves depending on
''' ReadWriteFlag. StopCompare is False while ReadValue fills the controls and True once it
''' finishes.
''' </summary>
Public Class Frm_GENS_Current

    ''' <summary>
    ''' When Enabled flips, a True ReadWriteFlag refreshes the controls from IndataConfig and a
    ''' False one saves the controls into it.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged

        If ReadWriteFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' The full-load range follows the CT primary, from half of it (integer division) up to all of
    ''' it. For example, 500 gives 250..500 and 501 gives 250..501. The full-load handler is then
    ''' called directly so the dependent labels refresh even if the full-load value itself did not
    ''' change.
    ''' </summary>
    Private Sub Hsc_CT_Prinary_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hsc_CT_Prinary.ValueChanged
        Label2_0.Text = Hsc_CT_Prinary.Value & "/5A"
        Hsc_Gen_FullLoad.Minimum = Hsc_CT_Prinary.Value \ 2
        Hsc_Gen_FullLoad.Maximum = Hsc_CT_Prinary.Value
        Hsc_Gen_FullLoad_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The three percent-of-full-load labels depend on this value, so they are all rebuilt here.
    ''' </summary>
    Private Sub Hsc_Gen_FullLoad_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hsc_Gen_FullLoad.ValueChanged
        Label2_1.Text = Hsc_Gen_FullLoad.Value & "A"
        OICurrent_Trip_ValueChanged(sender, e)
        HScrollBar3_ValueChanged(sender, e)
        HScrollBar4_ValueChanged(sender, e)
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Label2.Text = HScrollBar1.Value & "A"
    End Sub

    Private Sub OICurrent_Trip_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OICurrent_Trip.ValueChanged
        ' The "/" operator gives a fractional amp figure. For example, 110% of 400 A shows "110%
        ' 440A" and 105% of 333 A shows "105%   349.65A".
        OICurrent_Trip_Label.Text = OICurrent_Trip.Value & "%   " & OICurrent_Trip.Value * Hsc_Gen_FullLoad.Value / 100 & "A"
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Label3.Text = HScrollBar2.Value & "%"
    End Sub
    Private Sub HScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        Label7.Text = HScrollBar3.Value & "%   " & HScrollBar3.Value * Hsc_Gen_FullLoad.Value / 100 & "A"
    End Sub
    Private Sub HScrollBar4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar4.ValueChanged
        Label11.Text = HScrollBar4.Value & "%   " & HScrollBar4.Value * Hsc_Gen_FullLoad.Value / 100 & "A"
    End Sub
    Private Sub HScrollBar5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar5.ValueChanged
        Label15.Text = HScrollBar5.Value & "%"
    End Sub

    ''' <summary>
    ''' Closing the form always saves the current control values.
    ''' </summary>
    Private Sub Frm_GENS_Current_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' LoadData must run before ReadValue, because ReadValue sets SelectedIndex on combo boxes that
    ''' are empty until LoadData fills them.
    ''' </summary>
    Private Sub Frm_GENS_Current_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Linguister()
        LoadData()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Each combo gets the same three entries in the same order, so the stored index means 0 =
    ''' warning, 1 = shutdown and 2 = trip in either language. HScrollBar1 and its labels are hidden
    ''' here, yet ReadValue and WriteValue still move word 158.
    ''' </summary>
    Private Sub LoadData()
        If LanguageSoft = Language.China Then
            ComboBox1.Items.Add("警告")
            ComboBox1.Items.Add("停机")
            ComboBox1.Items.Add("跳闸")
            ComboBox2.Items.Add("警告")
            ComboBox2.Items.Add("停机")
            ComboBox2.Items.Add("跳闸")
            ComboBox3.Items.Add("警告")
            ComboBox3.Items.Add("停机")
            ComboBox3.Items.Add("跳闸")
            ComboBox4.Items.Add("警告")
            ComboBox4.Items.Add("停机")
            ComboBox4.Items.Add("跳闸")
        Else
            ComboBox1.Items.Add("Warning")
            ComboBox1.Items.Add("Shutdown")
            ComboBox1.Items.Add("Electrical trip")
            ComboBox2.Items.Add("Warning")
            ComboBox2.Items.Add("Shutdown")
            ComboBox2.Items.Add("Electrical trip")
            ComboBox3.Items.Add("Warning")
            ComboBox3.Items.Add("Shutdown")
            ComboBox3.Items.Add("Electrical trip")
            ComboBox4.Items.Add("Warning")
            ComboBox4.Items.Add("Shutdown")
            ComboBox4.Items.Add("Electrical trip")
        End If
        Label1.Visible = False
        HScrollBar1.Visible = False
        Label2.Visible = False
        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Text changes only for Chinese; any other language keeps the designer text.
    ''' </summary>
    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            Frame2_39.Text = "发电电流"
            hide_Check_16.Text = "过流延时"
            CheckBox1.Text = "电流不平衡度"
            CheckBox2.Text = "短路"
            CheckBox3.Text = "接地故障"
            CheckBox4.Text = "下垂使能"
            Label2_62.Text = "CT互感器初级电流/5"
            Label2_63.Text = "发电满载电流"
            Label1.Text = "CT互感器初级（接地故障）"
            Label4.Text = "阈值"
            Label2_66.Text = "阈值"
            Label2_67.Text = "延时倍率"
            Label2_68.Text = "动作"
            Label6.Text = "动作"
            Label8.Text = "阈值"
            Label9.Text = "跳闸曲线"
            Label10.Text = "动作"
            Label12.Text = "阈值"
            Label13.Text = "跳闸曲线"
            Label14.Text = "动作"
        End If
    End Sub
    ''' <summary>
    ''' CT primary is set before full load because its handler sets the full-load Minimum and
    ''' Maximum. A full-load value outside that range would otherwise be checked against the old
    ''' bounds.
    ''' </summary>
    Private Sub ReadValue()
        StopCompare = False
        Hsc_CT_Prinary.Value = IndataConfig(183)
        Hsc_Gen_FullLoad.Value = IndataConfig(184)
        HScrollBar1.Value = IndataConfig(158)
        OICurrent_Trip.Value = IndataConfig(34)
        HScrollBar2.Value = IndataConfig(284)
        HScrollBar3.Value = IndataConfig(286)
        HScrollBar4.Value = IndataConfig(289)
        NumericUpDown1.Value = IndataConfig(185)
        NumericUpDown3.Value = IndataConfig(287)
        ' Word 290 is stored in tenths, so a stored 25 shows as 2.5.
        NumericUpDown4.Value = IndataConfig(290) * 0.1
        ComboBox4.SelectedIndex = IndataConfig(186)
        ComboBox1.SelectedIndex = IndataConfig(285)
        ComboBox2.SelectedIndex = IndataConfig(288)
        ComboBox3.SelectedIndex = IndataConfig(291)

        ' Shifting and taking Mod 2 isolates one bit as 0 or 1, which becomes the check state.
        ' Here that is bits 7, 8 and 9 of word 48 and bit 6 of word 49.
        hide_Check_16.Checked = (IndataConfig(48) >> 7) Mod 2
        CheckBox1.Checked = (IndataConfig(48) >> 8) Mod 2
        CheckBox2.Checked = (IndataConfig(49) >> 6) Mod 2
        CheckBox3.Checked = (IndataConfig(48) >> 9) Mod 2
        StopCompare = True
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue word for word, so the same indices and scaling must be changed together in
    ''' both methods.
    ''' </summary>
    Private Sub WriteValue()
        IndataConfig(183) = Hsc_CT_Prinary.Value
        IndataConfig(184) = Hsc_Gen_FullLoad.Value
        IndataConfig(158) = HScrollBar1.Value
        IndataConfig(34) = OICurrent_Trip.Value
        IndataConfig(284) = HScrollBar2.Value
        IndataConfig(286) = HScrollBar3.Value
        IndataConfig(289) = HScrollBar4.Value
        IndataConfig(185) = NumericUpDown1.Value
        IndataConfig(287) = NumericUpDown3.Value
        ' Converts back to tenths, for example 2.5 becomes 25.
        IndataConfig(290) = NumericUpDown4.Value * 10
        IndataConfig(186) = ComboBox4.SelectedIndex
        IndataConfig(285) = ComboBox1.SelectedIndex
        IndataConfig(288) = ComboBox2.SelectedIndex
        IndataConfig(291) = ComboBox3.SelectedIndex

        ' BitSet receives the check state, the current word and the bit number, and its result
        ' replaces the whole word. Each call therefore builds on the word left by the previous
        ' call.
        IndataConfig(48) = BitSet(hide_Check_16.Checked, IndataConfig(48), 7)
        IndataConfig(48) = BitSet(CheckBox1.Checked, IndataConfig(48), 8)
        IndataConfig(49) = BitSet(CheckBox2.Checked, IndataConfig(49), 6)
        IndataConfig(48) = BitSet(CheckBox3.Checked, IndataConfig(48), 9)
    End Sub

    ''' <summary>
    ''' Each check box shows or hides its own settings panel. Because ReadValue sets Checked,
    ''' loading a changed state also updates panel visibility.
    ''' </summary>
    Private Sub hide_Check_16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hide_Check_16.CheckedChanged
        Panel2.Visible = hide_Check_16.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Visible = CheckBox1.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Visible = CheckBox3.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel5.Visible = CheckBox2.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel6.Visible = CheckBox4.Checked
    End Sub
End Class
