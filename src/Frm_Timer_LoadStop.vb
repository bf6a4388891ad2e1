''' <summary>
''' Edits thirteen timer settings held in the shared IndataConfig array, each bound to one scroll
''' bar. On load it applies Chinese captions if that language is selected, shows or hides Panel2
''' depending on which model item is checked in MDI_Main, then copies the array into the scroll
''' bars. Each scroll bar's ValueChanged handler formats its value through DisTime into a paired
''' label, using a scale of 1D or 0.1D. Values go back to the array when the form closes, and when
''' Enabled changes while ReadWriteFlag is False; when ReadWriteFlag is True, an Enabled change
''' reloads the controls from the array instead.
''' </summary>
Public Class Frm_Timer_LoadStop

    ''' <summary>
    ''' The shared ReadWriteFlag picks the direction of the sync. True refreshes the scroll bars
    ''' from IndataConfig, and False pushes the current positions into it.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag) Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Timer_LoadStop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saving on close keeps the edits in the array even if Enabled never toggled while the
        ' form was open.
        WriteValue()
    End Sub

    Private Sub Frm_Timer_LoadStop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Captions and panel visibility are set first. ReadValue runs last, so the ValueChanged
        ' events it raises fill the labels with formatted text.
        Linguister()
        LoadData()
        ReadValue()
    End Sub

    Private Sub LoadData()
        ' If neither model item is checked, Panel2 keeps the visibility set in the designer.
        If (MDI_Main.HGM6510ToolStripMenuItem.Checked) Then
            Panel2.Visible = False
        ElseIf (MDI_Main.HGM6520ToolStripMenuItem.Checked) Then
            Panel2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 语言选择
    ''' </summary>
    Private Sub Linguister()
        ' Only the Chinese branch exists, so any other language keeps the designer captions.
        If LanguageSoft = Language.China Then
            Me._Label31_8.Text = "最大"
            Me.Label22.Text = "暖机延时值"
            Me.Label3.Text = "开关转换间隔延时值"
            Me.Label7.Text = "开关合闸脉冲时间"
            Me.Label10.Text = "开关分闸脉冲时间"
            Me._Label20_13.Text = "停机延时值"
            Me._Label20_14.Text = "散热延时值"
            Me._Label20_6.Text = "停机怠速延时值"
            Me._Label20_15.Text = "得电停机延时"
            Me._Label20_16.Text = "停稳延时值"
            Me._Label20_17.Text = "发电合闸检测延时"
            Me._Label20_18.Text = "发电分闸检测延时"
            Me._Label20_19.Text = "市电合闸检测延时"
            Me.Label11.Text = "市电分闸检测延时"
        End If
    End Sub

    Private Sub ReadValue()
        ' StopCompare is held False for the whole bulk assignment. If an array value lies outside
        ' a bar's Minimum to Maximum range, setting Value throws, and StopCompare stays False.
        StopCompare = False
        ' The indices are not contiguous: 13, 14, 173, 174, 15 to 19, then 253 to 256. A
        ' ValueChanged event fires only when the new value differs from the bar's current one, so
        ' a label can keep its designer text when they match.
        Me.HScrollBar3.Value = IndataConfig(13)
        Me.HScrollBar1.Value = IndataConfig(14)
        Me.HScrollBar2.Value = IndataConfig(173)
        Me.HScrollBar4.Value = IndataConfig(174)
        Me._Load_Timers_HScroll_0.Value = IndataConfig(15)
        Me._Load_Timers_HScroll_1.Value = IndataConfig(16)
        Me._Start_Timers_HScroll_6.Value = IndataConfig(17)
        Me._Load_Timers_HScroll_2.Value = IndataConfig(18)
        Me._Load_Timers_HScroll_3.Value = IndataConfig(19)
        Me._Load_Timers_HScroll_4.Value = IndataConfig(253)
        Me._Load_Timers_HScroll_5.Value = IndataConfig(254)
        Me._Load_Timers_HScroll_6.Value = IndataConfig(255)
        Me.HScrollBar5.Value = IndataConfig(256)
        StopCompare = True
    End Sub
    Private Sub WriteValue()
        ' Mirrors ReadValue index for index. A setting added to one method must be added to the
        ' other, or it will load without saving or save without loading.
        IndataConfig(13) = Me.HScrollBar3.Value
        IndataConfig(14) = Me.HScrollBar1.Value
        IndataConfig(173) = Me.HScrollBar2.Value
        IndataConfig(174) = Me.HScrollBar4.Value
        IndataConfig(15) = Me._Load_Timers_HScroll_0.Value
        IndataConfig(16) = Me._Load_Timers_HScroll_1.Value
        IndataConfig(17) = Me._Start_Timers_HScroll_6.Value
        IndataConfig(18) = Me._Load_Timers_HScroll_2.Value
        IndataConfig(19) = Me._Load_Timers_HScroll_3.Value
        IndataConfig(253) = Me._Load_Timers_HScroll_4.Value
        IndataConfig(254) = Me._Load_Timers_HScroll_5.Value
        IndataConfig(255) = Me._Load_Timers_HScroll_6.Value
        IndataConfig(256) = Me.HScrollBar5.Value
    End Sub

    Private Sub HScrollBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        ' The second DisTime argument is a scale. Whole-unit bars pass 1D, and the bars paired
        ' with Label6, Label9, _Load_Timers_4 to 6 and Label12 pass 0.1D.
        Me.Label14.Text() = DisTime(Me.HScrollBar3.Value, 1D)
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Me.Label2.Text() = DisTime(Me.HScrollBar1.Value, 1D)
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Me.Label6.Text() = DisTime(Me.HScrollBar2.Value, 0.1D)
    End Sub

    Private Sub HScrollBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar4.ValueChanged
        Me.Label9.Text() = DisTime(Me.HScrollBar4.Value, 0.1D)
    End Sub

    Private Sub _Load_Timers_HScroll_0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_0.ValueChanged
        Me._Load_Timers_0.Text() = DisTime(Me._Load_Timers_HScroll_0.Value, 1D)
    End Sub

    Private Sub _Load_Timers_HScroll_1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_1.ValueChanged
        Me._Load_Timers_1.Text() = DisTime(Me._Load_Timers_HScroll_1.Value, 1D)
    End Sub

    Private Sub _Start_Timers_HScroll_6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Start_Timers_HScroll_6.ValueChanged
        Me._Start_Timers_6.Text() = DisTime(Me._Start_Timers_HScroll_6.Value, 1D)
    End Sub

    Private Sub _Load_Timers_HScroll_2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_2.ValueChanged
        ' CUInt turns the Integer Value into an unsigned value. It would raise OverflowException
        ' only if the bar's Minimum allowed a negative number.
        Me._Load_Timers_2.Text() = DisTime(CUInt(Me._Load_Timers_HScroll_2.Value), 1D)
    End Sub

    Private Sub _Load_Timers_HScroll_3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_3.ValueChanged
        Me._Load_Timers_3.Text() = DisTime(CUInt(Me._Load_Timers_HScroll_3.Value), 1D)
    End Sub

    Private Sub _Load_Timers_HScroll_4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_4.ValueChanged
        Me._Load_Timers_4.Text() = DisTime(Me._Load_Timers_HScroll_4.Value, 0.1D)
    End Sub

    Private Sub _Load_Timers_HScroll_5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_5.ValueChanged
        Me._Load_Timers_5.Text() = DisTime(Me._Load_Timers_HScroll_5.Value, 0.1D)
    End Sub

    Private Sub _Load_Timers_HScroll_6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Load_Timers_HScroll_6.ValueChanged
        Me._Load_Timers_6.Text() = DisTime(Me._Load_Timers_HScroll_6.Value, 0.1D)
    End Sub

    Private Sub HScrollBar5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar5.ValueChanged
        ' HScrollBar5 stores to IndataConfig(256), the last index in both the read and write
        ' lists.
        Me.Label12.Text() = DisTime(Me.HScrollBar5.Value, 0.1D)
    End Sub
End Class
