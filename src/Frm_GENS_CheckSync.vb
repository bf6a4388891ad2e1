''' <summary>
''' Edits the synchronisation-check settings kept in the shared IndataConfig array, using six scroll
''' bars, a failure-action combo box and an enable check box. On load the form sets its captions,
''' fills the combo list and then copies config slots 304 to 311 into the controls through
''' ReadValue. WriteValue copies the controls back when the form closes, and also when Enabled
''' changes while ReadWriteFlag is false. Each scroll bar's ValueChanged handler shows its raw
''' integer as a scaled, unit-tagged label. ReadValue clears Define.StopCompare while it sets the
''' controls and sets it again afterwards.
''' </summary>
Public Class Frm_GENS_CheckSync
    ''' <summary>
    ''' Both voltages are read once when the form is constructed, so later changes to slots 213 and
    ''' 214 do not reach Label9 while this form exists.
    ''' </summary>
    Dim PrimaryVolt As UInt16 = Define.IndataConfig(213)
    Dim SecondVolt As UInt16 = Define.IndataConfig(214)
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' If ReadWriteFlag is true, the controls are reloaded from config; if it is false, the
        ' controls are saved to config.
        If ReadWriteFlag Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_GENS_CheckSync_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_GENS_CheckSync_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Linguister()
        Call LoadData()
        ' ReadValue must run after LoadData, because setting ComboBox1.SelectedIndex needs the two
        ' items already in the list.
        Call ReadValue()
    End Sub
    Private Sub LoadData()
        If LanguageSoft = Language.China Then
            Me.ComboBox1.Items.Add("警告")
            Me.ComboBox1.Items.Add("跳闸")
        Else
            Me.ComboBox1.Items.Add("Warning")
            Me.ComboBox1.Items.Add("Electrical trip")
        End If
    End Sub
    Private Sub Linguister()
        If LanguageSoft = Language.China Then
            Me.GroupBox2.Text = "不带电母排电压"
            Me.GroupBox3.Text = "检测同步频率窗口"
            Me.GroupBox4.Text = "检测同步电压差"
            Me.GroupBox5.Text = "检测同步相位角"
            Me.CheckBox1.Text = "同步使能"
            Me.Label4.Text = "阈值"
            Me.Label5.Text = "较低的频率"
            Me.Label6.Text = "较高的频率"
            Me.Label7.Text = "度数"
            Me.Label11.Text = "电压"
            Me.Label8.Text = "同步失败报警"
            Me.Label13.Text = "同步失败时间"
        End If
    End Sub

    Private Sub ReadValue()
        Define.StopCompare = False
        Me.HScrollBar1.Value = IndataConfig(305)
        Me.HScrollBar2.Value = IndataConfig(306)
        Me.HScrollBar3.Value = IndataConfig(307)
        ' Slots 308 and 309 are crossed: HScrollBar4 holds slot 309 and HScrollBar5 holds slot
        ' 308, and WriteValue uses the same mapping.
        Me.HScrollBar4.Value = IndataConfig(309)
        Me.HScrollBar5.Value = IndataConfig(308)
        Me.HScrollBar6.Value = IndataConfig(311)
        Me.ComboBox1.SelectedIndex = IndataConfig(310)
        ' Only the low bit sets the check box, so 3 checks it and 2 clears it. WriteValue stores
        ' back only 1 or 0.
        Me.CheckBox1.Checked = IndataConfig(304) Mod 2
        Define.StopCompare = True
    End Sub
    Private Sub WriteValue()
        IndataConfig(305) = Me.HScrollBar1.Value
        IndataConfig(306) = Me.HScrollBar2.Value
        IndataConfig(307) = Me.HScrollBar3.Value
        IndataConfig(309) = Me.HScrollBar4.Value
        IndataConfig(308) = Me.HScrollBar5.Value
        IndataConfig(311) = Me.HScrollBar6.Value

        IndataConfig(310) = Me.ComboBox1.SelectedIndex
        IndataConfig(304) = IIf(Me.CheckBox1.Checked, 1, 0)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.Panel2.Visible = Me.CheckBox1.Checked
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Me.Label1.Text = CType(Me.HScrollBar1.Value / 10, String) & "V Ph-N"
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        ' The raw value is divided by -10, so a raw value of 5 displays as -0.5Hz.
        Me.Label2.Text = CType(Me.HScrollBar2.Value / -10, String) & "Hz"
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        Me.Label3.Text = CType(Me.HScrollBar3.Value / 10, String) & "Hz"
    End Sub

    Private Sub HScrollBar4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar4.ValueChanged
        Dim strVolt As Single = Me.HScrollBar4.Value * 0.1
        ' When slot 212 is 0, only the secondary voltage is shown. Otherwise it is also scaled to
        ' the primary side: a raw value of 1100 is 110 V, and with PrimaryVolt at 11000 and
        ' SecondVolt at 110 the label reads "11000.0V : 110V".
        If Define.IndataConfig(212) = 0 Then
            Me.Label9.Text = Format(strVolt, "####0.0") & " V"
        Else
            Me.Label9.Text = Format(PrimaryVolt * strVolt / SecondVolt, "0.0") & "V : " & CType(strVolt, String) & "V"
        End If
    End Sub

    Private Sub HScrollBar5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar5.ValueChanged
        Me.Label12.Text = CType(Me.HScrollBar5.Value, String) & "°"
    End Sub

    Private Sub HScrollBar6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar6.ValueChanged
        Me.Label10.Text = DisTime(Me.HScrollBar6.Value, 0.1D)
    End Sub
End Class
