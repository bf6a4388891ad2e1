Imports System.IO

Public Class PasswordTest
    <Fact>
    Public Sub InPWGivesEachStoredPasswordItsLevelAndRefusesOthers()
        Program.Start()
        Ui.Run(Sub()
                   ' Each stored password gives its OperatePower level: PwWrite 2, PwCal 3, PwBoth
                   ' 1. Any other text gives 0 and the wrong-password message.
                   For Each c In {(PwWrite, 2), (PwCal, 3), (PwBoth, 1), ("wrong", 0)}
                       ' Set to 9 first, so each pass shows that InPW really wrote the level, 0
                       ' included.
                       OperatePower = 9
                       Dim before = Ui.Seen.Count
                       Dim dlg As New InPW
                       Enter(c.Item1)
                       ' A wrong password still closes with OK; only the level and the message
                       ' differ.
                       Assert.Equal(DialogResult.OK, dlg.ShowDialog())
                       Assert.Equal(CByte(c.Item2), OperatePower)
                       Assert.Equal(c.Item2 = 0, Ui.Seen.Skip(before).Any(Function(t) t.Contains(Info(info_Text.输入密码错误))))
                   Next
                   Dim cancel As New InPW
                   Ui.Answer("InPW", Sub(f) CType(f, InPW).Cancel_Button.PerformClick())
                   Assert.Equal(DialogResult.Cancel, cancel.ShowDialog())
               End Sub)
    End Sub

    <Fact>
    Public Sub OperateSetChangesThePasswordAfterTheRightOne()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Dim opened = 0
                   Ui.Answer("OperateSet", Sub(f)
                                               opened += 1
                                               Dim s = CType(f, OperateSet)
                                               s.TextBox1.Text = "new-pw"
                                               s.TextBox2.Text = "other"
                                               s.OK_Button.PerformClick()
                                               ' Mismatched entries leave the dialog open after OK
                                               ' and raise the mismatch message. Matching entries
                                               ' then save and close it.
                                               Assert.True(s.Visible)
                                               s.TextBox2.Text = "new-pw"
                                               s.OK_Button.PerformClick()
                                           End Sub)
                   ' A wrong password stops before OperateSet.
                   Enter("wrong")
                   m.操作权限ToolStripMenuItem.PerformClick()
                   Assert.Equal(0, opened)
                   ' PwCal unlocks OperateSet, which the callback then answers once.
                   Enter(PwCal)
                   m.操作权限ToolStripMenuItem.PerformClick()
                   Assert.Equal(1, opened)
                   Assert.Contains(Ui.Seen, Function(t) t.Contains(Info(info_Text.密码输入不一致)))
                   ' The new password replaces OperatePW(0, 1), the slot PwCal held, and is
                   ' written quoted into Config.dat.
                   Assert.Equal("new-pw", OperatePW(0, 1))
                   Assert.Contains("""new-pw""", File.ReadAllText(Path.Combine(Program.Folder, "Config.dat")))
                   ' Only the in-memory password is put back, so later tests can still unlock with
                   ' PwCal.
                   OperatePW(0, 1) = PwCal
               End Sub)
    End Sub
End Class
