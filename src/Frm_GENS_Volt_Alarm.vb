''' <summary>
''' Edits generator voltage alarm settings kept in the shared IndataConfig table. There are three
''' under-voltage sliders, three over-voltage sliders, one loaded-voltage slider, and three
''' checkboxes stored as bits 1 to 3 of entry 48. ReadValue copies table entries into the controls
''' and WriteValue copies them back. Load runs ReadValue, EnabledChanged runs one or the other
''' depending on Define.ReadWriteFlag, and FormClosed always writes. Each slider's ValueChanged
''' handler refreshes its caption label and passes the moved slider plus all seven sliders to
''' Common.Compare_HscrollBar1.
''' </summary>
Public Class Frm_GENS_Volt_Alarm
    ''' <summary>
    ''' Entries 213 and 214 are read once, when the form instance is created. Later changes to those
    ''' entries do not reach the caption labels until a new instance exists.
    ''' </summary>
    Private PrimaryVolt As UShort = IndataConfig(213)
    Private SecondVolt As UShort = IndataConfig(214)
    ''' <summary>
    ''' A True flag reloads the controls from the table. False commits the current control values
    ''' into the table.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    Private Sub Gen_UVSet_0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_UVSet_0.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_0.Text = Gen_UVSet_0.Value & "V"
        Else
            ' When entry 212 is nonzero, the caption shows a scaled value next to the raw one. "/"
            ' yields a Double and format "0" rounds it to a whole number. For example, PrimaryVolt
            ' 400, SecondVolt 100 and slider 110 give 400*110/100 = 440, so the caption reads
            ' "440V : 110V".
            Gen_UVSet_Label_0.Text = Format(PrimaryVolt * Gen_UVSet_0.Value / SecondVolt, "0") & "V : " & Gen_UVSet_0.Value & "V"
        End If
        ' The slider that changed goes first. The seven sliders follow in the fixed order UV0,
        ' UV1, UV2, VSet, OV0, OV1, OV2, then Nothing, and every handler below keeps that order.
        Common.Compare_HscrollBar1(Gen_UVSet_0, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_UVSet_1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_UVSet_1.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_1.Text = Gen_UVSet_1.Value & "V"
        Else
            Gen_UVSet_Label_1.Text = Format(PrimaryVolt * Gen_UVSet_1.Value / SecondVolt, "0") & "V : " & Gen_UVSet_1.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_UVSet_1, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_UVSet_2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_UVSet_2.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_2.Text = Gen_UVSet_2.Value & "V"
        Else
            Gen_UVSet_Label_2.Text = Format(PrimaryVolt * Gen_UVSet_2.Value / SecondVolt, "0") & "V : " & Gen_UVSet_2.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_UVSet_2, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_OVSet_0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_OVSet_0.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_0.Text = Gen_OVSet_0.Value & "V"
        Else
            Gen_OVSet_Label_0.Text = Format(PrimaryVolt * Gen_OVSet_0.Value / SecondVolt, "0") & "V : " & Gen_OVSet_0.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_OVSet_0, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_OVSet_1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_OVSet_1.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_1.Text = Gen_OVSet_1.Value & "V"
        Else
            Gen_OVSet_Label_1.Text = Format(PrimaryVolt * Gen_OVSet_1.Value / SecondVolt, "0") & "V : " & Gen_OVSet_1.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_OVSet_1, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_OVSet_2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_OVSet_2.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_2.Text = Gen_OVSet_2.Value & "V"
        Else
            Gen_OVSet_Label_2.Text = Format(PrimaryVolt * Gen_OVSet_2.Value / SecondVolt, "0") & "V : " & Gen_OVSet_2.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_OVSet_2, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Gen_VSet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gen_VSet.ValueChanged
        If IndataConfig(212) = 0 Then
            Gen_VSet_Label.Text = Gen_VSet.Value & "V"
        Else
            Gen_VSet_Label.Text = Format(PrimaryVolt * Gen_VSet.Value / SecondVolt, "0") & "V : " & Gen_VSet.Value & "V"
        End If
        Common.Compare_HscrollBar1(Gen_VSet, Gen_UVSet_0, Gen_UVSet_1, Gen_UVSet_2, Gen_VSet, Gen_OVSet_0, Gen_OVSet_1, Gen_OVSet_2, Nothing)
    End Sub
    Private Sub Frm_GENS_Volt_Alarm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The write happens whatever ReadWriteFlag holds, so closing always commits the slider and
        ' checkbox states to the table.
        WriteValue()
    End Sub
    Private Sub Frm_GENS_Volt_Alarm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are set first, then the hidden combo items, then the table values.
        Call Linguister()    'Call Language subroutine
        LoadData()
        ReadValue()
        ' ReadValue only raises ValueChanged for sliders whose value actually changed. The
        ' captions are therefore rebuilt here for every slider, including one whose table value
        ' equals its designer default.
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_0.Text = Gen_UVSet_0.Value & "V"
        Else
            Gen_UVSet_Label_0.Text = Format(PrimaryVolt * Gen_UVSet_0.Value / SecondVolt, "0") & "V : " & Gen_UVSet_0.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_1.Text = Gen_UVSet_1.Value & "V"
        Else
            Gen_UVSet_Label_1.Text = Format(PrimaryVolt * Gen_UVSet_1.Value / SecondVolt, "0") & "V : " & Gen_UVSet_1.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_UVSet_Label_2.Text = Gen_UVSet_2.Value & "V"
        Else
            Gen_UVSet_Label_2.Text = Format(PrimaryVolt * Gen_UVSet_2.Value / SecondVolt, "0") & "V : " & Gen_UVSet_2.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_0.Text = Gen_OVSet_0.Value & "V"
        Else
            Gen_OVSet_Label_0.Text = Format(PrimaryVolt * Gen_OVSet_0.Value / SecondVolt, "0") & "V : " & Gen_OVSet_0.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_1.Text = Gen_OVSet_1.Value & "V"
        Else
            Gen_OVSet_Label_1.Text = Format(PrimaryVolt * Gen_OVSet_1.Value / SecondVolt, "0") & "V : " & Gen_OVSet_1.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_OVSet_Label_2.Text = Gen_OVSet_2.Value & "V"
        Else
            Gen_OVSet_Label_2.Text = Format(PrimaryVolt * Gen_OVSet_2.Value / SecondVolt, "0") & "V : " & Gen_OVSet_2.Value & "V"
        End If
        If IndataConfig(212) = 0 Then
            Gen_VSet_Label.Text = Gen_VSet.Value & "V"
        Else
            Gen_VSet_Label.Text = Format(PrimaryVolt * Gen_VSet.Value / SecondVolt, "0") & "V : " & Gen_VSet.Value & "V"
        End If

    End Sub
    Private Sub LoadData()
        ComboBox1.Items.Add("230V norm / 115V alt")
        ComboBox1.Items.Add("115V norm / 230V alt")
        ' Both controls are filled or present but kept hidden. Nothing in this form reads their
        ' state.
        ComboBox1.Visible = False
        CheckBox1.Visible = False
    End Sub
    Private Sub Linguister()
        ' Only the Chinese setting replaces captions. Any other language keeps the designer texts,
        ' and GroupBox2, 3 and 7 are blanked.
        If Define.LanguageSoft = Define.Language.China Then
            'Control  in form
            CheckBox1.Text = "交流电压选择"
            GroupBox1.Text = "发电欠压设置"
            GroupBox2.Text = ""
            GroupBox3.Text = ""
            GroupBox4.Text = "带载电压"
            GroupBox5.Text = "发电额定电压"
            GroupBox6.Text = "发电过压设置"
            GroupBox7.Text = ""
            GroupBox8.Text = "停机"
            hide_Check_1.Text = "停机"
            hide_Check_2.Text = "警告"
            hide_Check_3.Text = "警告"

            Label1.Text = "欠压停机阈值"
            Label2.Text = "欠压警告阈值"
            Label3.Text = "带载电压阈值"
            Label4.Text = "额定电压选择"

            _Label2_51.Text = "注意：带载电压点也是警告返回点，而且直到发电电压大于带载电压时才发出合闸命令"
            _Label2_52.Text = "警告返回值"
            _Label2_53.Text = "警告阈值"
            _Label2_54.Text = "过压阈值"
        End If
    End Sub

    Private Sub ReadValue()
        '将参数表中的数值给幅形控件赋值的
        StopCompare = False
        Gen_OVSet_0.Value = IndataConfig(180)
        Gen_OVSet_1.Value = IndataConfig(28)
        Gen_OVSet_2.Value = IndataConfig(29)
        Gen_UVSet_0.Value = IndataConfig(26)
        Gen_UVSet_1.Value = IndataConfig(27)
        Gen_UVSet_2.Value = IndataConfig(179)
        Gen_VSet.Value = IndataConfig(278)
        ' Each checkbox takes one bit of entry 48, and the nonzero result converts to True. For
        ' example, entry 48 = 10 (binary 1010) gives 5 Mod 2 = 1 (checked), 2 Mod 2 = 0
        ' (unchecked) and 1 Mod 2 = 1 (checked).
        hide_Check_1.Checked = ((IndataConfig(48) >> 1) Mod 2)
        hide_Check_2.Checked = ((IndataConfig(48) >> 2) Mod 2)
        hide_Check_3.Checked = ((IndataConfig(48) >> 3) Mod 2)
        StopCompare = True
    End Sub
    Private Sub WriteValue()
        '幅形控件赋值给参数设置表的
        IndataConfig(180) = Gen_OVSet_0.Value
        IndataConfig(28) = Gen_OVSet_1.Value
        IndataConfig(29) = Gen_OVSet_2.Value
        IndataConfig(26) = Gen_UVSet_0.Value
        IndataConfig(27) = Gen_UVSet_1.Value
        IndataConfig(179) = Gen_UVSet_2.Value
        IndataConfig(278) = Gen_VSet.Value
        ' Each BitSet call takes the result of the previous one as its input word. The three
        ' updates build on each other, starting from the current entry 48.
        IndataConfig(48) = Common.BitSet(hide_Check_1.Checked, IndataConfig(48), 1)
        IndataConfig(48) = Common.BitSet(hide_Check_2.Checked, IndataConfig(48), 2)
        IndataConfig(48) = Common.BitSet(hide_Check_3.Checked, IndataConfig(48), 3)
    End Sub
    Private Sub hide_Check_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_1.CheckedChanged
        ' Hiding the first under-voltage slider does not stop WriteValue from saving its value.
        Gen_UVSet_Label_0.Visible = hide_Check_1.Checked
        Gen_UVSet_0.Visible = hide_Check_1.Checked
        Label1.Visible = hide_Check_1.Checked
    End Sub
    Private Sub hide_Check_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_2.CheckedChanged
        ' Same pattern for the second under-voltage slider and its caption.
        Gen_UVSet_Label_1.Visible = hide_Check_2.Checked
        Gen_UVSet_1.Visible = hide_Check_2.Checked
        Label2.Visible = hide_Check_2.Checked
    End Sub
    Private Sub hide_Check_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_Check_3.CheckedChanged
        ' The third checkbox governs the first two over-voltage sliders and their captions.
        ' Gen_OVSet_2 and its label stay visible either way.
        Gen_OVSet_Label_0.Visible = hide_Check_3.Checked
        Gen_OVSet_0.Visible = hide_Check_3.Checked
        _Label2_52.Visible = hide_Check_3.Checked
        Gen_OVSet_Label_1.Visible = hide_Check_3.Checked
        Gen_OVSet_1.Visible = hide_Check_3.Checked
        _Label2_53.Visible = hide_Check_3.Checked
    End Sub
End Class
