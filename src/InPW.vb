''' <summary>
''' Operator password: sets OperatePower from the stored passwords. OperatePW(0, 0) gives 2 (may
''' write config), OperatePW(0, 1) gives 3 (may calibrate), OperatePW(1, 0) gives 1 (both); any
''' other entry gives 0.
''' </summary>
Public Class InPW

    Private Sub InPW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = ""
        If LanguageSoft = Language.China Then
            Me.Text = "操作权限"
            Label1.Text = "密码:"
            OK_Button.Text = "确定"
            Cancel_Button.Text = "取消"
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' String.Equals: a password that was never stored (Nothing) matches no entry.
        If String.Equals(TextBox1.Text, OperatePW(0, 0)) Then
            OperatePower = 2
        ElseIf String.Equals(TextBox1.Text, OperatePW(0, 1)) Then
            OperatePower = 3
        ElseIf String.Equals(TextBox1.Text, OperatePW(1, 0)) Then
            OperatePower = 1
        Else
            OperatePower = 0
            MsgBox(Info(info_Text.输入密码错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
