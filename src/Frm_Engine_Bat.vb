''' <summary>
''' Edits battery voltage thresholds and three battery alarm enables kept in the shared IndataConfig
''' array. On load the labels are localized and the stored values are copied into the scroll bars
''' and check boxes. Closing the form, or disabling it while ReadWriteFlag is False, copies them
''' back. Moving one of the four battery scroll bars updates its volt label and passes all four to
''' Compare_HscrollBar1, and each check box shows or hides its own panel.
''' </summary>
Public Class Frm_Engine_Bat

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' ReadWriteFlag chooses the direction on each Enabled change: True reloads the controls
        ' from IndataConfig, False saves them into it.
        If ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Engine_Bat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Engine_Bat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call Linguister()
        LoadData()
        ReadValue()
    End Sub

    Private Sub LoadData()
        If LanguageSoft = Language.China Then Exit Sub
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            _Label2_77.Text = "欠压警告阈值"
            _Label2_78.Text = "欠压返回值"
            _Label2_79.Text = "过压返回值"
            _Label2_80.Text = "过压警告值"
            _Label2_81.Text = "充电失败警告阈值"

            CheckBox0.Text = "电池欠压"
            CheckBox1.Text = "电池过压"
            CheckBox2.Text = "充电失败"
        End If
    End Sub

    Private Sub ReadValue()
        ' Setting each Value below raises its ValueChanged handler, which calls
        ' Compare_HscrollBar1. StopCompare is cleared around these loads and set again once all
        ' controls are filled.
        StopCompare = False
        _Bat_VSet_0.Value = IndataConfig(41)
        _Bat_VSet_1.Value = IndataConfig(193)
        _Bat_VSet_2.Value = IndataConfig(194)
        _Bat_VSet_3.Value = IndataConfig(42)
        Altern_VWarn.Value = IndataConfig(43)

        ' Shifting right by the bit number and taking Mod 2 isolates one bit of entry 49, and the
        ' 0 or 1 becomes False or True. For example, 40 (binary 101000) checks boxes 0 and 2 and
        ' clears box 1.
        CheckBox0.Checked = (IndataConfig(49) >> 3) Mod 2
        CheckBox1.Checked = (IndataConfig(49) >> 4) Mod 2
        CheckBox2.Checked = (IndataConfig(49) >> 5) Mod 2

        StopCompare = True
    End Sub

    Private Sub WriteValue()
        IndataConfig(41) = _Bat_VSet_0.Value
        IndataConfig(193) = _Bat_VSet_1.Value
        IndataConfig(194) = _Bat_VSet_2.Value
        IndataConfig(42) = _Bat_VSet_3.Value
        IndataConfig(43) = Altern_VWarn.Value

        ' Each BitSet call is given the entry as already updated by the line before it, so the
        ' three bits are written one after another.
        IndataConfig(49) = BitSet(CheckBox0.Checked, IndataConfig(49), 3)
        IndataConfig(49) = BitSet(CheckBox1.Checked, IndataConfig(49), 4)
        IndataConfig(49) = BitSet(CheckBox2.Checked, IndataConfig(49), 5)
    End Sub

    Private Sub _Bat_VSet_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Bat_VSet_0.ValueChanged
        ' Values are kept in tenths of a volt, so 125 shows as "12.5V".
        _Bat_VSet_label_0.Text = _Bat_VSet_0.Value / 10 & "V"
        ' The changed bar comes first, followed by all four battery bars in a fixed order. The
        ' same order is used by each of the four handlers.
        Compare_HscrollBar1(_Bat_VSet_0, _Bat_VSet_0, _Bat_VSet_1, _Bat_VSet_2, _Bat_VSet_3, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub _Bat_VSet_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Bat_VSet_1.ValueChanged
        _Bat_VSet_label_1.Text = _Bat_VSet_1.Value / 10 & "V"
        Compare_HscrollBar1(_Bat_VSet_1, _Bat_VSet_0, _Bat_VSet_1, _Bat_VSet_2, _Bat_VSet_3, Nothing, Nothing, Nothing, Nothing)

    End Sub

    Private Sub _Bat_VSet_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Bat_VSet_2.ValueChanged
        _Bat_VSet_label_2.Text = _Bat_VSet_2.Value / 10 & "V"
        Compare_HscrollBar1(_Bat_VSet_2, _Bat_VSet_0, _Bat_VSet_1, _Bat_VSet_2, _Bat_VSet_3, Nothing, Nothing, Nothing, Nothing)

    End Sub

    Private Sub _Bat_VSet_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Bat_VSet_3.ValueChanged
        _Bat_VSet_label_3.Text = _Bat_VSet_3.Value / 10 & "V"
        Compare_HscrollBar1(_Bat_VSet_3, _Bat_VSet_0, _Bat_VSet_1, _Bat_VSet_2, _Bat_VSet_3, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Altern_VWarn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Altern_VWarn.ValueChanged
        ' This bar is not passed to Compare_HscrollBar1, so it is only relabelled.
        Altern_VWarn_label.Text = Altern_VWarn.Value / 10 & "V"
    End Sub

    Private Sub CheckBox0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox0.CheckedChanged
        ' The panel follows the check box, including when ReadValue sets the box from stored bits.
        Panel2.Visible = CheckBox0.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Visible = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel4.Visible = CheckBox2.Checked
    End Sub
End Class
