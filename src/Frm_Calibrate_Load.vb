''' <summary>
''' A calibration form for load control: a minimum load percentage, a control mode, an active power
''' setting, and a reactive setting given either as a kVar share or as a power factor. The last two
''' are converted through the relation pf = P / sqrt(P² + Q²). Sliders work in tenths of a percent
''' or thousandths of a power factor, and ModConfig supplies the power ratings for each mode.
''' ReadValue and WriteValue move the settings to and from IndataConfigSync when the form is
''' enabled, disabled or closed. The Set buttons queue device writes through JZDataBuf and
''' ComCmd.WriteJZData, while Timer1 shows live JZCSData readings. H7Value is shared state that
''' carries whichever of the power factor or the kVar share the other reactive mode needs.
''' </summary>
Public Class Frm_Calibrate_Load
    ''' <summary>
    ''' In kVar mode (RadioButton3) the handlers leave the computed power factor here. In pf mode
    ''' (RadioButton4) they leave the kVar share of the reactive rating as a fraction, set to 1 when
    ''' capped. The radio click turns it into the other mode's slider value by multiplying by 1000,
    ''' and Button4 and WriteValue store it while in pf mode.
    ''' </summary>
    Private H7Value As Single
    ''' <summary>
    ''' Enabling or disabling the form acts as a load/save switch: when ReadWriteFlag is True the
    ''' stored settings are pulled into the controls, otherwise the controls are saved.
    ''' </summary>
    Private Sub Frm_Calibrate_Load_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag = True Then
            Call ReadValue()
        Else
            Call WriteValue()
        End If
    End Sub

    Private Sub Frm_Calibrate_MultiSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Polling stops before the save, so no tick runs while the form closes, and WriteValue
        ' keeps the user's edits.
        Timer1.Enabled = False
        ComCmd.ReadJZData = False

        Call WriteValue()
    End Sub

    Private Sub Frm_Calibrate_MultiSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' StopCompare stays False from here until the controls below have been filled.
        StopCompare = False
        Call Linguister()
        ' LoadData starts Timer1 and sets ReadJZData; FormClosed clears both.
        Call LoadData()

        ' Only four groups are toggled here; SelectedIndexChanged also handles GroupBox10,
        ' GroupBox11 and the HScrollBar8 minimum.
        If (ComboBox1.SelectedIndex = 2) Then
            GroupBox8.Visible = False
            GroupBox7.Visible = False
            GroupBox18.Visible = False
            GroupBox17.Visible = False
        Else
            GroupBox8.Visible = True
            GroupBox7.Visible = True
            GroupBox18.Visible = True
            GroupBox17.Visible = True
        End If
        Try
            ' A ScrollBar throws when Value falls outside Minimum..Maximum. With Minimum 0 a
            ' negative reading fails, and the catch retries with its magnitude, so -250 becomes
            ' 250.
            HScrollBar8.Value = Cint16(JZCSData(25))
        Catch ex As Exception
            HScrollBar8.Value = Math.Abs(Cint16(JZCSData(25)))
        End Try

        StopCompare = True

        ' ReadValue runs last, so the stored settings replace the slider values set above,
        ' HScrollBar8 included.
        Call ReadValue()
    End Sub
    Private Sub LoadData()

        Timer1.Enabled = True
        ComCmd.ReadJZData = True
    End Sub
    Private Sub Linguister()

        ' Only the Chinese branch replaces texts. Clearing ComboBox1.Items resets SelectedIndex to
        ' -1 until ReadValue sets it again.
        If LanguageSoft = Language.China Then
            Label13.Text = "输出"
            Label14.Text = "输入"
            GroupBox3.Text = "负载大小控制"
            GroupBox4.Text = "最小带载百分比"
            GroupBox14.Text = "设置值"
            GroupBox6.Text = "负载模式"
            GroupBox8.Text = "有功功率"
            GroupBox7.Text = "无功功率"
            GroupBox13.Text = "模式选择"
            GroupBox9.Text = "当前数值"
            GroupBox12.Text = "当前数值"
            GroupBox10.Text = "当前数值"
            GroupBox11.Text = "当前数值"
            Button1.Text = "写入"
            Button2.Text = "写入"
            Button3.Text = "写入"
            Button4.Text = "写入"
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("发电控制模式")
            ComboBox1.Items.Add("市电控制模式")
            ComboBox1.Items.Add("负载接收模式")
        End If

    End Sub
    ''' <summary>
    ''' Refreshes the live readouts from JZCSData. It is skipped while a write code sits in
    ''' WriteJZData, so the labels stay unchanged until that returns to 0.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If (ComCmd.WriteJZData = 0) Then
            Dim LineGonglv As Single
            Dim LineGlysz As UInt16
            Dim KVarPF As Single
            ' JZCSData(28) is used as an index into ComboBox1's items, so it must be a valid item
            ' index.
            Label17.Text = ComboBox1.Items(JZCSData(28)).ToString
            ' Modes 0 and 1 take their ratings from ModConfig. In any other mode both stay 0, so
            ' the guards below leave KVarPF at 0 and the power figures print as 0.0.
            If JZCSData(28) = 0 Then
                LineGonglv = ModConfig(323)
                LineGlysz = ModConfig(321)

            ElseIf JZCSData(28) = 1 Then
                LineGonglv = ModConfig(263)
                LineGlysz = ModConfig(262)

            End If
            Dim KVarGauge As UInt16 = JZCSData(25)
            Dim PFGauge As UInt16 = JZCSData(24)
            If (RadioButton3.Checked = True) Then
                ' pf = P / sqrt(P² + Q²), with P = KVarGauge·LineGlysz/1000 and Q =
                ' LineGonglv·PFGauge/1000. For example, 500 with rating 100 gives P = 50, and 300
                ' with rating 100 gives Q = 30, so pf = 50/58.31 = 0.86. The guard avoids 0/0 when
                ' both are zero.
                If KVarGauge / 10 * LineGlysz <> 0 Or PFGauge / 10 * LineGonglv <> 0 Then
                    KVarPF = Math.Abs(KVarGauge / 10 * LineGlysz / 100 / Math.Sqrt((KVarGauge / 10 * LineGlysz / 100) ^ 2 + (LineGonglv * PFGauge / 1000) ^ 2))
                End If
                ' kVar mode lists the reactive share first, as in "30.0%(30.0kVar 0.86 lag)"; the
                ' branch below puts the power factor first.
                Label20.Text = Format(PFGauge / 10, "###0.0") + "%(" + Format(LineGonglv * PFGauge / 1000, "0.0") + "kVar " + Format(KVarPF, "0.00") + " lag)"
            Else
                If KVarGauge / 10 * LineGlysz <> 0 Or PFGauge / 10 * LineGonglv <> 0 Then
                    KVarPF = Math.Abs(KVarGauge / 10 * LineGlysz / 100) / Math.Sqrt((KVarGauge / 10 * LineGlysz / 100) ^ 2 + (LineGonglv * PFGauge / 1000) ^ 2)
                End If
                Label20.Text = Format(KVarPF, "0.00") + " lag (" + Format(LineGonglv * PFGauge / 1000, "0.0") + "kVar " + Format(PFGauge / 10, "###0.0") + "%)"
            End If

            ' JZCSData(26) is in tenths of a percent, so 450 with LineGlysz 200 shows "45.0%(90.0
            ' KW)".
            Label16.Text = Format(JZCSData(26) / 10, "###0.0") + "%(" + Format(LineGlysz * (JZCSData(26) / 1000), "0.0") + " KW)"
            ' The same word as KVarGauge goes through Cint16 here, while the pf math above uses
            ' the unsigned UInt16 value.
            Label19.Text = Format(Cint16(KVarGauge) / 10, "###0.0") + "%(" + Format(LineGlysz * Cint16(KVarGauge) / 1000, "0.0") + " KW)"

        End If

    End Sub

    ''' <summary>
    ''' Mode 0 scales by ModConfig(321) and mode 1 by ModConfig(262); mode 2 leaves the label
    ''' unchanged. For example, 300 with 200 shows "30.0%(60.0 KW)".
    ''' </summary>
    Private Sub HScrollBar6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar6.ValueChanged
        If ComboBox1.SelectedIndex = 0 Then
            Label18.Text = Format(HScrollBar6.Value / 10, "###0.0") + "%(" + Format(ModConfig(321) * HScrollBar6.Value / 1000, "0.0") + " KW)"
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Label18.Text = Format(HScrollBar6.Value / 10, "###0.0") + "%(" + Format(ModConfig(262) * HScrollBar6.Value / 1000, "0.0") + " KW)"
        End If

    End Sub

    ''' <summary>
    ''' Handles both radios. Click fires after Checked has changed, so the branches follow the newly
    ''' chosen mode. When leaving kVar mode, H7Value holds the power factor (0.857 becomes slider
    ''' 857); when leaving pf mode, it holds the kVar share (0.75 becomes 750, that is 75.0%). Abs
    ''' is needed because mode 1 can leave a negative pf. Setting the slider fires
    ''' HScrollBar7_ValueChanged before the code below repeats the calculation.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click, RadioButton3.Click
        HScrollBar7.Value = Math.Abs(H7Value) * 1000
        KvarPfFlag = True
        Dim LineGualu As Single
        Dim KVarPF As Single
        If RadioButton3.Checked = True Then
            If HScrollBar8.Value > 0 Then
            Else
                ' A negative active setting is kept below the minimum load slider in magnitude:
                ' HScrollBar6 200 with HScrollBar8 -500 gives -199. The assignment fires
                ' HScrollBar8_ValueChanged.
                If Math.Abs(HScrollBar8.Value) > HScrollBar6.Value Then
                    HScrollBar8.Value = (-1) * HScrollBar6.Value + 1
                End If
            End If
            If ComboBox1.SelectedIndex = 0 Then
                LineGualu = ModConfig(323)
                ' Uses the same pf formula on the sliders: P = HScrollBar8·ModConfig(321)/1000 and
                ' Q = rating·HScrollBar7/1000.
                If (HScrollBar8.Value * ModConfig(321) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    KVarPF = HScrollBar8.Value * ModConfig(321) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 + (LineGualu * HScrollBar7.Value / 1000) ^ 2)
                End If
            ElseIf ComboBox1.SelectedIndex = 1 Then
                LineGualu = ModConfig(263)
                If (HScrollBar8.Value * ModConfig(262) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    KVarPF = HScrollBar8.Value * ModConfig(262) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(262) / 1000) ^ 2 + (LineGualu * HScrollBar7.Value / 1000) ^ 2)
                End If
            End If

            Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(LineGualu * HScrollBar7.Value / 1000, "###0.0") + "kVar " + Format(KVarPF, "###0.00") + " lag)"
            ' CInt rounds the power factor to four decimals, so 0.85749 becomes 0.8575.
            H7Value = CInt(KVarPF * 10000) / 10000
        ElseIf RadioButton4.Checked = True Then
            Dim LinShiGua As UInt16
            Dim LinShiGlys As UInt16

            If ComboBox1.SelectedIndex = 0 Then
                LinShiGua = ModConfig(323)
                LinShiGlys = ModConfig(321)
            Else
                If ComboBox1.SelectedIndex = 1 Then
                    LinShiGua = ModConfig(263)
                    LinShiGlys = ModConfig(262)
                End If
            End If
            ' pf mode derives kVar as Q = sqrt(P²/pf² − P²) with pf = HScrollBar7/1000. For
            ' example, P = 50 with slider 800 gives sqrt(3906.25 − 2500) = 37.5. A zero pf slider
            ' is skipped and leaves KVarPF at 0.
            If (HScrollBar7.Value / 10 <> 0) Then
                KVarPF = ((HScrollBar8.Value * LinShiGlys / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * LinShiGlys / 1000) ^ 2) ^ 0.5
            End If
            If LinShiGua <> 0 Then
                ' Within the rating, a reactive rating of 50 gives "0.80 lag(37.5 kVar:75.0%)" and
                ' H7Value 0.75.
                If (KVarPF / LinShiGua * 100 <= 100) Then
                    Label22.Text = Format(HScrollBar7.Value / 1000, "###0.00") + " lag(" + Format(KVarPF, "###0.0") + " kVar:" + Format(KVarPF / LinShiGua * 100, "0.0") + "%)"
                    H7Value = CInt(KVarPF / LinShiGua * 10000) / 10000
                ElseIf (KVarPF / LinShiGua * 100 > 100) Then
                    If (LinShiGlys <> 0 And HScrollBar7.Value <> 100) Then
                        ' Over the rating, the active setting is pulled back so Q at this pf
                        ' equals the rating: rating·v·1000/(activeRating·sqrt(1000000 − v²)). For
                        ' example, 50, 100 and 800 give 50·800·1000/(100·600) = 666.7, stored as
                        ' 667, which makes P 66.7 and Q 50. The assignment fires
                        ' HScrollBar8_ValueChanged.
                        HScrollBar8.Value = LinShiGua * HScrollBar7.Value * 1000 / (LinShiGlys * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value))
                    End If

                    ' When capped, the label shows the rating itself at 100%, and H7Value becomes
                    ' 1 so the full share is saved.
                    If (KVarPF > LinShiGua) Then
                        Label22.Text = Format(HScrollBar7.Value / 1000, "###0.00") + " lag(" + Format(LinShiGua, "###0.0") + " kVar: 100.0%)"
                        H7Value = 1
                    Else
                        If (HScrollBar7.Value / 10 <> 0) Then
                            KVarPF = ((HScrollBar8.Value * LinShiGlys / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * LinShiGlys / 1000) ^ 2) ^ 0.5
                        End If
                        Label22.Text = Format(HScrollBar7.Value / 1000, "###0.00") + " lag(" + Format(KVarPF, "###0.0") + " kVar: 100.0%)"
                        H7Value = 1
                    End If

                End If
            Else
                Label22.Text = "---"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs for user moves and for assignments from RadioButton3_Click, ReadValue and the
    ''' HScrollBar8 handler. The raw fraction set first stands only when neither radio is checked,
    ''' because both branches overwrite it.
    ''' </summary>
    Private Sub HScrollBar7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar7.ValueChanged
        H7Value = HScrollBar7.Value / 1000
        Dim LineGualu As Single
        Dim KVarPF As Single
        If RadioButton3.Checked = True Then
            If ComboBox1.SelectedIndex = 0 Then
                LineGualu = ModConfig(323)
                If (HScrollBar8.Value * ModConfig(321) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    KVarPF = HScrollBar8.Value * ModConfig(321) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 + (LineGualu * HScrollBar7.Value / 1000) ^ 2)
                End If
            ElseIf ComboBox1.SelectedIndex = 1 Then
                LineGualu = ModConfig(263)
                If (HScrollBar8.Value * ModConfig(262) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    KVarPF = HScrollBar8.Value * ModConfig(262) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(262) / 1000) ^ 2 + (LineGualu * HScrollBar7.Value / 1000) ^ 2)
                End If
            End If

            Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(LineGualu * HScrollBar7.Value / 1000, "0.0") + "kVar " + Format(KVarPF, "0.00") + " lag)"
            H7Value = CInt(KVarPF * 10000) / 10000
        ElseIf RadioButton4.Checked = True Then
            Dim LinShiGua As UInt16
            Dim LinShiGlys As UInt16
            If ComboBox1.SelectedIndex = 0 Then
                LinShiGua = ModConfig(323)
                LinShiGlys = ModConfig(321)
            ElseIf ComboBox1.SelectedIndex = 1 Then
                LinShiGua = ModConfig(263)
                LinShiGlys = ModConfig(262)
            End If
            ' Lowest pf at which Q stays within the rating: pfmin = P/sqrt(P² + rating²). For
            ' example, P = 100 with rating 50 gives 0.894, so the slider is raised to 894. That
            ' assignment re-enters this handler before the code continues.
            If (HScrollBar8.Value * LinShiGlys <> 0 Or LinShiGlys <> 0) Then
                Dim LineGonglv1 As Single
                LineGonglv1 = (HScrollBar8.Value * LinShiGlys / 1000) / Math.Sqrt((HScrollBar8.Value * LinShiGlys / 1000) ^ 2 + LinShiGua ^ 2)
                If (LineGonglv1 * 1000 > HScrollBar7.Value) Then
                    HScrollBar7.Value = LineGonglv1 * 1000
                End If
                ' Skipped when the pf slider is zero, which leaves KVarPF at 0.
                If ((HScrollBar8.Value * LinShiGlys) ^ 2 / (HScrollBar7.Value / 100) ^ 2 - (HScrollBar8.Value * LinShiGlys) ^ 2 <> 0 And HScrollBar7.Value / 100 <> 0) Then
                    KVarPF = ((HScrollBar8.Value * LinShiGlys / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * LinShiGlys / 1000) ^ 2) ^ 0.5
                End If
            End If
            If LinShiGua <> 0 Then
                If (KVarPF / LinShiGua * 100 <= 100) Then
                    Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(KVarPF, "0.0") + " kVar:" + Format(KVarPF / LinShiGua * 100, "0.0") + "%)"
                    H7Value = CInt(KVarPF / LinShiGua * 10000) / 10000
                ElseIf (KVarPF / LinShiGua * 100 > 100) Then
                    If (LinShiGlys <> 0 And HScrollBar7.Value <> 100) Then
                        ' A negative active setting keeps its sign when pulled back. CInt is
                        ' applied before negation, and the magnitude uses the same formula as the
                        ' positive case.
                        If HScrollBar8.Value < 0 Then
                            HScrollBar8.Value = (-1) * CInt(LinShiGua * HScrollBar7.Value * 1000 / (LinShiGlys * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value)))
                        Else
                            HScrollBar8.Value = LinShiGua * HScrollBar7.Value * 1000 / (LinShiGlys * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value))
                        End If
                    End If
                    If (KVarPF > LinShiGua) Then
                        Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(LinShiGua, "0.0") + " kVar: 100.0%)"
                        H7Value = 1
                    Else
                        If ((HScrollBar8.Value * LinShiGlys) ^ 2 / (HScrollBar7.Value / 100) ^ 2 - (HScrollBar8.Value * LinShiGlys) ^ 2 <> 0 And HScrollBar7.Value / 100 <> 0) Then
                            KVarPF = ((HScrollBar8.Value * LinShiGlys / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * LinShiGlys / 1000) ^ 2) ^ 0.5
                        End If
                        Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(KVarPF, "0.0") + " kVar: 100.0%)"
                        H7Value = 1
                    End If

                End If
            Else
                Label22.Text = "---"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recomputes the labels after the active setting changes. In mode 2 neither branch runs.
    ''' </summary>
    Private Sub HScrollBar8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar8.ValueChanged
        Dim LineGualu As Single
        Dim LineGonglv As Single
        If ComboBox1.SelectedIndex = 0 Then
            If RadioButton3.Checked = True Then
                LineGualu = ModConfig(323)
                If (HScrollBar8.Value * ModConfig(321) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    LineGonglv = HScrollBar8.Value * ModConfig(321) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 + (HScrollBar7.Value * LineGualu / 1000) ^ 2)
                End If
                Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(321) * HScrollBar8.Value / 1000, "0.0") + "KW)"
                Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(LineGualu * HScrollBar7.Value / 1000, "0.0") + "kVar " + Format(LineGonglv, "0.00") + " lag)"
                ' This path rounds the power factor to three decimals.
                H7Value = CInt(LineGonglv * 1000) / 1000
            ElseIf RadioButton4.Checked = True Then
                ' Same Q = sqrt(P²/pf² − P²) as in HScrollBar7_ValueChanged, with the mode 0
                ' ratings.
                If ((HScrollBar8.Value * ModConfig(321)) ^ 2 / (HScrollBar7.Value / 100) ^ 2 - (HScrollBar8.Value * ModConfig(321)) ^ 2 <> 0 And HScrollBar7.Value / 100 <> 0) Then
                    LineGonglv = ((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * ModConfig(321) / 1000) ^ 2) ^ 0.5
                End If
                Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(321) * HScrollBar8.Value / 1000, "0.0") + "KW)"
                If (ModConfig(323) <> 0) Then
                    If (LineGonglv / ModConfig(323) * 100 <= 100) Then
                        Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(LineGonglv, "0.0") + " kVar:" + Format(LineGonglv / ModConfig(323) * 100, "0.0") + "%)"
                        H7Value = CInt(LineGonglv / ModConfig(323) * 1000) / 1000
                    ElseIf (LineGonglv / ModConfig(323) * 100 > 100) Then
                        If (ModConfig(321) <> 0 And HScrollBar7.Value <> 100) Then
                            ' This assignment re-enters this handler with the reduced value, which
                            ' then falls within the rating.
                            HScrollBar8.Value = ModConfig(323) * HScrollBar7.Value * 1000 / (ModConfig(321) * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value))
                        End If
                        If (LineGonglv > ModConfig(323)) Then
                            Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(ModConfig(323), "0.0") + " kVar: 100.0%)"
                            H7Value = 1
                        Else
                            If ((HScrollBar8.Value * ModConfig(321)) ^ 2 / (HScrollBar7.Value / 100) ^ 2 - (HScrollBar8.Value * ModConfig(321)) ^ 2 <> 0 And HScrollBar7.Value / 100 <> 0) Then
                                LineGonglv = ((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * ModConfig(321) / 1000) ^ 2) ^ 0.5
                            End If
                            Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(LineGonglv, "0.0") + " kVar: 100.0%)"
                            H7Value = 1
                        End If
                    End If
                Else
                    Label22.Text = "---"
                End If

            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            If RadioButton3.Checked = True Then
                ' In mode 1, a zero or negative active setting forces the kVar slider to 0, which
                ' fires HScrollBar7_ValueChanged.
                If HScrollBar8.Value > 0 Then
                Else
                    HScrollBar7.Value = 0
                End If
                LineGualu = ModConfig(263)
                If (HScrollBar8.Value * ModConfig(262) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                    LineGonglv = HScrollBar8.Value * ModConfig(262) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(262) / 1000) ^ 2 + (HScrollBar7.Value * LineGualu / 1000) ^ 2)
                End If
                Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(262) * HScrollBar8.Value / 1000, "0.0") + "KW)"
                ' A negative HScrollBar8 gives a negative pf. The label shows its magnitude, but
                ' H7Value keeps the sign, which is why RadioButton3_Click and ReadValue apply
                ' Math.Abs.
                Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(LineGualu * HScrollBar7.Value / 1000, "0.0") + "kVar " + Format(Math.Abs(LineGonglv), "0.00") + " lag)"
                H7Value = CInt(LineGonglv * 10000) / 10000
            ElseIf RadioButton4.Checked = True Then
                Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(262) * HScrollBar8.Value / 1000, "0.0") + "KW)"
                ' Mode 1 pf handling goes to CommanSub with reactive rating ModConfig(263) and
                ' active rating ModConfig(262).
                CommanSub(ModConfig(263), ModConfig(262))
            End If

        End If
    End Sub
    ''' <summary>
    ''' Shared pf/kVAr update for mode 1. The first argument is the reactive rating that scales
    ''' HScrollBar7 and caps kVar, and the second scales HScrollBar8. The limits match
    ''' HScrollBar7_ValueChanged, and a negative HScrollBar8 keeps its sign when it is
    ''' pulled back.
    ''' </summary>
    Private Sub CommanSub(ByVal WuGong As Integer, ByVal YouGong As Integer)

        Dim Linshiwugong As Single
        Dim Linshiyougong As Single
        If RadioButton3.Checked = True Then
            Linshiwugong = WuGong
            ' Same pf = P/sqrt(P² + Q²) as the other handlers, but H7Value is rounded to three
            ' decimals below.
            If (HScrollBar8.Value * YouGong <> 0 Or HScrollBar7.Value * Linshiwugong <> 0) Then
                Linshiyougong = HScrollBar8.Value * YouGong / 1000 / Math.Sqrt((HScrollBar8.Value * YouGong / 1000) ^ 2 + (Linshiwugong * HScrollBar7.Value / 1000) ^ 2)
            End If
            Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(Linshiwugong * HScrollBar7.Value / 1000, "0.0") + "kVar " + Format(Linshiyougong, "0.00") + " lag)"
            H7Value = CInt(Linshiyougong * 1000) / 1000
        ElseIf RadioButton4.Checked = True Then
            ' Q = sqrt(P²/pf² − P²); a zero pf slider is skipped and Linshiwugong stays 0.
            If ((HScrollBar8.Value * YouGong) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * YouGong) ^ 2 <> 0 And HScrollBar7.Value / 1000 <> 0) Then
                Linshiwugong = ((HScrollBar8.Value * YouGong / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * YouGong / 1000) ^ 2) ^ 0.5
            End If
            If (WuGong <> 0) Then
                If (Linshiwugong / WuGong * 100 <= 100) Then
                    Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(Linshiwugong, "0.0") + " kVar:" + Format(Linshiwugong / WuGong * 100, "0.0") + "%)"
                    H7Value = CInt(Linshiwugong / WuGong * 1000) / 1000
                ElseIf (Linshiwugong / WuGong * 100 > 100) Then
                    ' At slider 1000 (pf 1.00) sqrt(1000000 − v²) is zero, so the pull-back is
                    ' skipped, as it is when the active rating is 0. A zero HScrollBar8 is left
                    ' unchanged, and positive or negative values keep their sign.
                    If (YouGong <> 0 And HScrollBar7.Value <> 1000) Then
                        If HScrollBar8.Value > 0 Then
                            HScrollBar8.Value = WuGong * HScrollBar7.Value * 1000 / (YouGong * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value))
                        ElseIf HScrollBar8.Value < 0 Then
                            HScrollBar8.Value = (-1) * CInt(WuGong * HScrollBar7.Value * 1000 / (YouGong * Math.Sqrt(1000000 - HScrollBar7.Value * HScrollBar7.Value)))
                        End If
                    End If
                    ' Q is recomputed from the adjusted slider so the label shows the kVar
                    ' actually reached. For example, 667 at pf 0.80 gives 66.7·0.75 = 50.0, while
                    ' the share is fixed at 100% and H7Value at 1.
                    If ((HScrollBar8.Value * YouGong) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * YouGong) ^ 2 <> 0 And HScrollBar7.Value / 1000 <> 0) Then
                        Linshiwugong = ((HScrollBar8.Value * YouGong / 1000) ^ 2 / (HScrollBar7.Value / 1000) ^ 2 - (HScrollBar8.Value * YouGong / 1000) ^ 2) ^ 0.5
                    End If
                    Label22.Text = Format(HScrollBar7.Value / 1000, "0.00") + " lag(" + Format(Linshiwugong, "0.0") + " kVar: 100.0%)"
                    H7Value = 1
                End If
            Else
                Label22.Text = "---"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Also runs when ReadValue sets SelectedIndex, before it loads HScrollBar8, so a negative
    ''' stored value fits the -1000 minimum of modes 1 and 2. Mode 0 sets the minimum to 0.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim LineGualu As Single
        Dim LineGonglv As Single
        If ComboBox1.SelectedIndex = 2 Then
            GroupBox8.Visible = False
            GroupBox7.Visible = False
            GroupBox18.Visible = False
            GroupBox17.Visible = False
            GroupBox10.Visible = False
            GroupBox11.Visible = False
            HScrollBar8.Minimum = -1000
        Else
            GroupBox8.Visible = True
            GroupBox7.Visible = True
            GroupBox18.Visible = True
            GroupBox17.Visible = True
            GroupBox10.Visible = True
            GroupBox11.Visible = True

        End If
        ' Mode 0 hides the Export/Import labels and refreshes the readouts with ModConfig(321) and
        ' ModConfig(323). It always writes the kVar-style label, whichever radio is checked.
        If ComboBox1.SelectedIndex = 0 Then
            Label13.Visible = False
            Label14.Visible = False
            HScrollBar8.Minimum = 0
            Label18.Text = Format(HScrollBar6.Value / 10, "###0.0") + "%(" + Format(ModConfig(321) * HScrollBar6.Value / 1000, "0.0") + " KW)"
            Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(321) * HScrollBar8.Value / 1000, "0.0") + "KW)"
            LineGualu = ModConfig(323)
            If (HScrollBar8.Value * ModConfig(321) <> 0 Or HScrollBar7.Value * LineGualu <> 0) Then
                LineGonglv = HScrollBar8.Value * ModConfig(321) / 1000 / Math.Sqrt((HScrollBar8.Value * ModConfig(321) / 1000) ^ 2 + (HScrollBar7.Value * LineGualu / 1000) ^ 2)
            End If
            Label22.Text = Format(HScrollBar7.Value / 10, "###0.0") + "%(" + Format(LineGualu * HScrollBar7.Value / 1000, "0.0") + "kVar " + Format(LineGonglv, "0.00") + " lag)"

            H7Value = CInt(LineGonglv * 1000) / 1000
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ' Export and Import mark the two directions of HScrollBar8, which may go negative in
            ' this mode.
            If Define.LanguageSoft = Language.China Then
                Label13.Text = "输出"
                Label14.Text = "输入"
            Else
                Label13.Text = "Export"
                Label14.Text = "Import"
            End If
            Label13.Visible = True
            Label14.Visible = True
            HScrollBar8.Minimum = -1000
            If (ModConfig(262) <> 0 Or ModConfig(263) <> 0) Then
                LineGonglv = ModConfig(262) / ((ModConfig(262) ^ 2 + ModConfig(263) ^ 2) ^ 0.5)
                If ModConfig(262) ^ 2 / LineGonglv ^ 2 - ModConfig(262) ^ 2 <> 0 And LineGonglv <> 0 Then
                    LineGualu = (ModConfig(262) ^ 2 / LineGonglv ^ 2 - ModConfig(262) ^ 2) ^ 0.5
                End If
            End If
            Label18.Text = Format(HScrollBar6.Value / 10, "###0.0") + "%(" + Format(ModConfig(262) * HScrollBar6.Value / 1000, "0.0") + " KW)"
            Label24.Text = Format(HScrollBar8.Value / 10, "###0.0") + "%(" + Format(ModConfig(262) * HScrollBar8.Value / 1000, "0.0") + "KW)"
            ' CommanSub follows the current radio, so Label22 matches the chosen reactive mode.
            CommanSub(ModConfig(263), ModConfig(262))
        End If
    End Sub

    ''' <summary>
    ''' Each Set button fills JZDataBuf and then places its own code in WriteJZData: the register
    ''' of its sync entry, 1514-1519, where step 10 reads it back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        JZDataBuf = New UInt16(0) {}
        ' The raw slider value is sent, in tenths of a percent.
        JZDataBuf(0) = HScrollBar6.Value
        ComCmd.WriteJZData = &H5ED
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        JZDataBuf = New UInt16(0) {}
        ' The mode index is written as the value.
        JZDataBuf(0) = ComboBox1.SelectedIndex
        ComCmd.WriteJZData = &H5EF
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        JZDataBuf = New UInt16(0) {}
        ' HScrollBar8 may be negative, so it passes through CShort and Cuint16, as in WriteValue;
        ' ReadValue reverses this with Cint16.
        JZDataBuf(0) = Cuint16(CShort(HScrollBar8.Value))
        ComCmd.WriteJZData = &H5EC
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Two words: the mode flag (0 for kVar, 1 for pf) and then the value. Both carry the kVar
        ' share in tenths of a percent, because in pf mode H7Value holds the share, so 0.75 is
        ' sent as 750.
        JZDataBuf = New UInt16(1) {}
        If RadioButton3.Checked = True Then
            JZDataBuf(0) = 0
            JZDataBuf(1) = HScrollBar7.Value
        Else
            JZDataBuf(0) = 1
            JZDataBuf(1) = H7Value * 1000
        End If
        ComCmd.WriteJZData = &H5EA
    End Sub
    ''' <summary>
    ''' SelectedIndex is set before HScrollBar8 so SelectedIndexChanged has already lowered the
    ''' minimum for a negative value. Each assignment fires that control's handler, so the labels
    ''' refresh as values load.
    ''' </summary>
    Private Sub ReadValue()

        HScrollBar6.Value = IndataConfigSync(16)
        ComboBox1.SelectedIndex = IndataConfigSync(17)
        HScrollBar8.Value = Cint16(IndataConfigSync(15))
        ' In pf mode the stored word is the kVar share too. Outside mode 2 it is loaded in kVAr,
        ' which leaves the power factor in H7Value, and pf is then chosen as the radio click does.
        If IndataConfigSync(13) = 1 And ComboBox1.SelectedIndex <> 2 Then
            ' Setting Checked in code does not raise Click, so the conversion RadioButton3_Click
            ' would do is done here by hand. The handler is called directly because an assignment
            ' equal to the current value raises no event. The assignment at the end fires the
            ' pf-mode handler, turning H7Value back into the share.
            RadioButton3.Checked = True
            HScrollBar7.Value = IndataConfigSync(14)
            HScrollBar7_ValueChanged(HScrollBar7, EventArgs.Empty)
            RadioButton4.Checked = True
            HScrollBar7.Value = Math.Abs(H7Value) * 1000
            Exit Sub
        End If
        ' Reached in mode 2, or when the flag is 0. In mode 2 with flag 1, pf mode is chosen with
        ' no conversion.
        HScrollBar7.Value = IndataConfigSync(14)
        If IndataConfigSync(13) = 1 Then
            RadioButton4.Checked = True
        Else
            RadioButton3.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue: index 13 holds the flag, 14 the value, 15 the active setting, 16 the
    ''' minimum load and 17 the mode. In pf mode the stored value is H7Value·1000, the kVar share,
    ''' which is why ReadValue must convert it back.
    ''' </summary>
    Private Sub WriteValue()
        IndataConfigSync(16) = HScrollBar6.Value
        IndataConfigSync(17) = ComboBox1.SelectedIndex
        IndataConfigSync(15) = Cuint16(CShort(HScrollBar8.Value))
        If RadioButton4.Checked = True Then
            IndataConfigSync(13) = 1
            IndataConfigSync(14) = H7Value * 1000
        Else
            IndataConfigSync(13) = 0
            IndataConfigSync(14) = HScrollBar7.Value
        End If

    End Sub
End Class
