''' <summary>
''' Asks before a config write from the toolbar; IfWriteConfig holds the answer.
''' </summary>
Public Class FrmWarning

    Private Sub FrmWarning_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        IfWriteConfig = False
        Me.Text = Info(info_Text.警告)
        Label1.Text = Info(info_Text.确认将配置写入模块_非专业人员请勿操作)
        If LanguageSoft = Language.China Then
            OK_Button.Text = "确定"
            Cancel_Button.Text = "取消"
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        IfWriteConfig = True
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
