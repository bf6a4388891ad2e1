''' <summary>
''' Binds six scrollbars to fixed slots of the shared IndataConfig array and shows each scrollbar's
''' value as time text through DisTime. On load, the labels are localized first and then the array
''' values are copied into the scrollbars. Each assignment raises ValueChanged, which refreshes the
''' matching label. The values are copied back to the array when the form closes, and in either
''' direction when Enabled changes, depending on ReadWriteFlag.
''' </summary>
Public Class Frm_Timer_Other

    ''' <summary>
    ''' Enabled toggling serves as a sync signal: ReadWriteFlag chooses between pulling from
    ''' IndataConfig and pushing to it.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag) Then
            Me.ReadValue()
        Else
            Me.WriteValue()
        End If

    End Sub
    Private Sub Frm_Timer_Other_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'UPdate Param value from form to mainform  
        Me.WriteValue()
    End Sub

    ''' <summary>
    ''' ReadValue runs last so that the ValueChanged handlers fill the time labels after the label
    ''' captions are set.
    ''' </summary>
    Private Sub Frm_Timer_Other_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Linguister()
        Me.LoadData()
        Me.ReadValue()
    End Sub

    Private Sub LoadData()
        If (LanguageSoft = Language.China) Then

        Else

        End If
        Panel2.Visible = False
    End Sub
    ''' <summary>
    ''' Only the Chinese setting replaces captions; otherwise the designer text stays.
    ''' </summary>
    Private Sub Linguister()
        If (LanguageSoft = Language.China) Then
            Label10.Text = "最大"
            _Label20_18.Text = "电池电压低延时值"
            _Label20_19.Text = "电池电压高延时值"
            Label1.Text = "并联运行时间"
            Label7.Text = "超速延时值"
            _Label20_17.Text = "发电瞬变延时值"
            Label4.Text = "同步脱离延时"
        Else

        End If
    End Sub
    ''' <summary>
    ''' StopCompare is cleared while the scrollbars are loaded and set again afterward. A stored
    ''' value outside a scrollbar's Minimum..Maximum makes the Value assignment throw.
    ''' </summary>
    Private Sub ReadValue()
        StopCompare = False
        _Load_Timers_HScroll_5.Value = IndataConfig(171)
        _Load_Timers_HScroll_6.Value = IndataConfig(172)

        HScrollBar1.Value = IndataConfig(257)

        HScrollBar3.Value = IndataConfig(11)
        _Load_Timers_HScroll_4.Value = IndataConfig(20)
        HScrollBar2.Value = IndataConfig(259)

        StopCompare = True
    End Sub

    ''' <summary>
    ''' Uses the same six indexes as ReadValue, so the two must be changed together.
    ''' </summary>
    Private Sub WriteValue()
        IndataConfig(171) = _Load_Timers_HScroll_5.Value
        IndataConfig(172) = _Load_Timers_HScroll_6.Value
        IndataConfig(257) = HScrollBar1.Value
        IndataConfig(11) = HScrollBar3.Value
        IndataConfig(20) = _Load_Timers_HScroll_4.Value
        IndataConfig(259) = HScrollBar2.Value

    End Sub

    Private Sub _Load_Timers_HScroll_5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_5.ValueChanged
        _Load_Timers_5.Text = DisTime(_Load_Timers_HScroll_5.Value, 1)
    End Sub

    Private Sub _Load_Timers_HScroll_6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_6.ValueChanged
        _Load_Timers_6.Text = DisTime(_Load_Timers_HScroll_6.Value, 1)
    End Sub

    ''' <summary>
    ''' This handler and the other two that pass 0.1D use a 0.1 scale in DisTime; the other three
    ''' handlers pass 1.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Label2.Text = DisTime(HScrollBar1.Value, 0.1D)
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        Label8.Text = DisTime(HScrollBar3.Value, 1)
    End Sub

    Private Sub _Load_Timers_HScroll_4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_4.ValueChanged
        _Load_Timers_4.Text = DisTime(_Load_Timers_HScroll_4.Value, 0.1D)
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Label5.Text = DisTime(HScrollBar2.Value, 0.1D)
    End Sub

End Class
