''' <summary>
''' Edits crank-success settings kept in the shared Define.IndataConfig array: three numeric
''' controls map to entries 187–189, two checkboxes to bits 7 and 8 of entry 49, and bit 0 of entry
''' 48 decides whether the magnetic-pickup frame shows. ReadValue fills the controls on load and on
''' EnabledChanged when ReadWriteFlag is set; WriteValue copies them back otherwise and on close.
''' </summary>
Public Class Frm_Engine_Crank

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' One event serves both directions, so Define.ReadWriteFlag decides whether the controls
        ' are refreshed from the array or saved into it.
        If Define.ReadWriteFlag = True Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_Engine_Crank_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Engine_Crank_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Linguister()
        LoadData()
        ReadValue()
    End Sub

    Private Sub LoadData()
        If Define.LanguageSoft = Define.Language.China Then Return
    End Sub

    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.China Then
            Frame2_41.Text = "发电机频率"
            Frame2_107.Text = "磁头"
            hide_Check_17.Text = "起动成功时检测油压"
            hide_Check_18.Text = "起动前检查油压"
            Label2_69.Text = "起动成功时发电频率"
            Label2_121.Text = "起动成功时转速"
            Label2_70.Text = "起动成功时油压"
        End If
    End Sub


    Private Sub ReadValue()
        Define.StopCompare = False
        Gen_FDis.Value = Define.IndataConfig(187)
        Gen_MagDis.Value = Define.IndataConfig(188)
        Gen_OPDis.Value = Define.IndataConfig(189)
        ' Shifting and taking Mod 2 isolates one bit: with entry 49 at 384, (384 >> 7) Mod 2 = 3
        ' Mod 2 = 1, so the box is checked.
        hide_Check_17.Checked = (Define.IndataConfig(49) >> 7) Mod &H2
        hide_Check_18.Checked = (Define.IndataConfig(49) >> 8) Mod &H2
        ' Bit 0 of entry 48 is only read here; WriteValue never writes it.
        Frame2_107.Visible = (Define.IndataConfig(48) >> 0) Mod &H2
        Define.StopCompare = True
    End Sub

    Private Sub WriteValue()
        Define.IndataConfig(187) = Gen_FDis.Value
        Define.IndataConfig(188) = Gen_MagDis.Value
        Define.IndataConfig(189) = Gen_OPDis.Value
        Define.IndataConfig(49) = Common.BitSet(hide_Check_17.Checked, Define.IndataConfig(49), 7)
        ' This call takes the result of the bit-7 update as input, so both bits survive.
        Define.IndataConfig(49) = Common.BitSet(hide_Check_18.Checked, Define.IndataConfig(49), 8)
    End Sub


    Private Sub Gen_FDis_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_FDis.ValueChanged
        ' The value is held in tenths of a hertz: 505 shows as 50.5Hz.
        Gen_FDis_Label.Text = Gen_FDis.Value / 10 & "Hz"
    End Sub

    Private Sub Gen_MagDis_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_MagDis.ValueChanged
        Gen_MagDis_label.Text = Gen_MagDis.Value & "RPM"
    End Sub

    Private Sub Gen_OPDis_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gen_OPDis.ValueChanged
        Gen_OPDis_label.Text = Gen_OPDis.Value & "kPa"
    End Sub

    Private Sub hide_Check_17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hide_Check_17.CheckedChanged
        Panel2.Visible = hide_Check_17.Checked
        ' Checking oil pressure at crank success forces the pre-crank check on and locks it;
        ' unchecking only unlocks it and leaves its state.
        If hide_Check_17.Checked = True Then
            hide_Check_18.Checked = True

            hide_Check_18.Enabled = False
        Else
            hide_Check_18.Enabled = True
        End If
    End Sub
End Class
