''' <summary>
''' Edits engine over- and under-speed settings held in the shared array Define.IndataConfig, with
''' Chinese or English captions chosen by Define.LanguageSoft. Loading the form localizes its
''' captions, fills the loss-of-speed combo and then copies config values into the controls. Each
''' later EnabledChanged either reloads the controls or saves them back, depending on
''' Define.ReadWriteFlag, and closing the form always saves. Each of the six speed sliders updates
''' its RPM label and passes all six sliders to Common.Compare_HscrollBar1. Three checkboxes mirror
''' bits 0 to 2 of IndataConfig(49) and show or hide their own panels.
''' </summary>
Public Class Frm_Engine_Speed

    ''' <summary>
    ''' When Define.ReadWriteFlag is True the controls are refreshed from the config array. When it
    ''' is False, the current control values are stored into it.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Engine_Speed_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub


    ''' <summary>
    ''' The order matters: LoadData must add the combo items before ReadValue sets SelectedIndex, or
    ''' that assignment would have no item to select.
    ''' </summary>
    Private Sub Frm_Engine_Speed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        LoadData()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Item order defines the stored code: index 0 is Warning and index 1 is Shutdown. Items are
    ''' appended, so this is called only once, from Load.
    ''' </summary>
    Private Sub LoadData()
        If Define.LanguageSoft = Define.Language.China Then
            LossSpeed_Combo.Items.Add("警告")
            LossSpeed_Combo.Items.Add("停机")
        Else
            LossSpeed_Combo.Items.Add("Warning")
            LossSpeed_Combo.Items.Add("Shutdown")
        End If
    End Sub

    ''' <summary>
    ''' Only the Chinese case changes captions. Any other language keeps the designer text.
    ''' </summary>
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.China Then
            Frame2_1.Text = "发电欠速设置"
            Frame2_104.Text = "发电超速设置"
            Frame2_105.Text = "超速停机"
            Frame2_52.Text = "磁头报警"

            Frame2_43.Text = "过冲"
            hide_Check_19.Text = "欠速停机"
            hide_Check_20.Text = "欠速警告"
            hide_Check_21.Text = "超速警告"
            Label2_116.Text = "欠速停机阈值"
            Label2_109.Text = "欠速警告阈值"
            Label2_72.Text = "欠速警告返回阈值"
            Label2_119.Text = "超速警告返回阈值"
            Label2_120.Text = "超速警告阈值"
            Label2_118.Text = "超速停机"
            Label2_117.Text = "磁头丢失"

            ' One phrase is split across three stacked labels.
            Label2_73.Text = "在超速过冲"
            Label2_74.Text = "延时期间超"
            Label2_75.Text = "速过冲阈值"
        End If
    End Sub

    ''' <summary>
    ''' Define.StopCompare is False while the controls are loaded. The ValueChanged handlers that
    ''' these assignments trigger therefore run with it cleared, and it is restored to True at the
    ''' end.
    ''' </summary>
    Private Sub ReadValue()
        Define.StopCompare = False
        SpeedSet_0.Value = Define.IndataConfig(36)
        SpeedSet_1.Value = Define.IndataConfig(37)
        SpeedSet_2.Value = Define.IndataConfig(190)
        SpeedSet_3.Value = Define.IndataConfig(191)
        SpeedSet_4.Value = Define.IndataConfig(38)
        SpeedSet_5.Value = Define.IndataConfig(39)
        ' The stored number is used directly as the combo index, so it must be 0 or 1.
        LossSpeed_Combo.SelectedIndex = Define.IndataConfig(192)
        NumericUpDown1.Value = Define.IndataConfig(40)

        ' Each checkbox takes one bit of IndataConfig(49). For example, 5 (binary 101) checks
        ' boxes 19 and 21 and clears box 20. Setting Checked also fires the handlers below, which
        ' show or hide the matching panels.
        hide_Check_19.Checked = (Define.IndataConfig(49) >> 0) Mod 2 <> 0
        hide_Check_20.Checked = (Define.IndataConfig(49) >> 1) Mod 2 <> 0
        hide_Check_21.Checked = (Define.IndataConfig(49) >> 2) Mod 2 <> 0

        ' Bit 0 of IndataConfig(48) shows or hides the three frames together. This word is only
        ' read here, never written.
        If (Define.IndataConfig(48) >> 0) Mod 2 <> 0 Then
            Frame2_1.Visible = True
            Frame2_104.Visible = True
            Frame2_52.Visible = True
        Else
            Frame2_1.Visible = False
            Frame2_104.Visible = False
            Frame2_52.Visible = False
        End If
        Define.StopCompare = True
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue slot for slot, so any slot added to one should be added to the other.
    ''' </summary>
    Private Sub WriteValue()
        Define.IndataConfig(36) = SpeedSet_0.Value
        Define.IndataConfig(37) = SpeedSet_1.Value
        Define.IndataConfig(190) = SpeedSet_2.Value
        Define.IndataConfig(191) = SpeedSet_3.Value
        Define.IndataConfig(38) = SpeedSet_4.Value
        Define.IndataConfig(39) = SpeedSet_5.Value
        Define.IndataConfig(192) = LossSpeed_Combo.SelectedIndex
        Define.IndataConfig(40) = NumericUpDown1.Value

        ' Each BitSet call receives the value left by the previous one. The three checkbox states
        ' are folded into IndataConfig(49) in turn.
        Define.IndataConfig(49) = Common.BitSet(hide_Check_19.Checked, Define.IndataConfig(49), 0)
        Define.IndataConfig(49) = Common.BitSet(hide_Check_20.Checked, Define.IndataConfig(49), 1)
        Define.IndataConfig(49) = Common.BitSet(hide_Check_21.Checked, Define.IndataConfig(49), 2)
    End Sub

    Private Sub SpeedSet_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_0.ValueChanged
        ' The label is the raw value followed by RPM, so 1500 shows as "1500RPM".
        SpeedSet_label_0.Text = SpeedSet_0.Value & "RPM"
        ' The first argument is the slider that changed, followed by all six sliders in fixed
        ' order and two unused Nothing slots. The other five handlers follow the same pattern.
        Common.Compare_HscrollBar1(SpeedSet_0, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    Private Sub SpeedSet_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_1.ValueChanged
        SpeedSet_label_1.Text = SpeedSet_1.Value & "RPM"
        Common.Compare_HscrollBar1(SpeedSet_1, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    Private Sub SpeedSet_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_2.ValueChanged
        SpeedSet_label_2.Text = SpeedSet_2.Value & "RPM"
        Common.Compare_HscrollBar1(SpeedSet_2, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    Private Sub SpeedSet_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_3.ValueChanged
        SpeedSet_label_3.Text = SpeedSet_3.Value & "RPM"
        Common.Compare_HscrollBar1(SpeedSet_3, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    Private Sub SpeedSet_4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_4.ValueChanged
        SpeedSet_label_4.Text = SpeedSet_4.Value & "RPM"
        Common.Compare_HscrollBar1(SpeedSet_4, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    Private Sub SpeedSet_5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedSet_5.ValueChanged
        SpeedSet_label_5.Text = SpeedSet_5.Value & "RPM"
        Common.Compare_HscrollBar1(SpeedSet_5, SpeedSet_0, SpeedSet_1, SpeedSet_2, SpeedSet_3, SpeedSet_4, SpeedSet_5, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Each checkbox directly drives its own panel's visibility: 19 drives Panel2, 20 drives Panel3
    ''' and 21 drives Panel4.
    ''' </summary>
    Private Sub hide_Check_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_19.CheckedChanged
        Panel2.Visible = hide_Check_19.Checked
    End Sub

    Private Sub hide_Check_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_20.CheckedChanged
        Panel3.Visible = hide_Check_20.Checked
    End Sub

    Private Sub hide_Check_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_21.CheckedChanged
        Panel4.Visible = hide_Check_21.Checked
    End Sub
End Class
