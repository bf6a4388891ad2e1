''' <summary>
''' Changes the stored password of the level InPW granted; SaveConfig keeps it in Config.dat.
''' </summary>
Public Class OperateSet

    Private Sub OperateSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        If LanguageSoft = Language.China Then
            Me.Text = "操作权限"
            Label1.Text = "新密码:"
            Label2.Text = "确认密码:"
            OK_Button.Text = "确定"
            Cancel_Button.Text = "取消"
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TextBox1.Text <> TextBox2.Text Then
            MsgBox(Info(info_Text.密码输入不一致), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Exit Sub
        End If
        ' The same slots InPW reads: level 2 is OperatePW(0, 0), 3 is (0, 1), 1 is (1, 0).
        Select Case OperatePower
            Case 2
                OperatePW(0, 0) = TextBox1.Text
            Case 3
                OperatePW(0, 1) = TextBox1.Text
            Case 1
                OperatePW(1, 0) = TextBox1.Text
        End Select
        SaveConfig()
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
