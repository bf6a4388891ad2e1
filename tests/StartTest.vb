<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTest
    <Fact>
    Public Sub MainWindowOpensWithTreeMenusAndStatus()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Assert.True(m.Visible)
                   ' Checks the three top-level nodes, in order, by Name.
                   Assert.Equal({"模块配置", "模块校准", "模块监控"}, m.Tree_Main.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
                   Assert.Equal("文件(&F)", m.文件FToolStripMenuItem.Text)
                   ' The LCD font was read: "A" has dots.
                   Assert.NotEqual(0, Enumerable.Range(0, 12).Sum(Function(i) CInt(Ezk(65, i))))
                   Assert.Equal("HGM6510", ModuleName)
                   ' Either status passes, since the first poll may not have finished. The check
                   ' is only that a status was set.
                   Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.未连接) Or m.ToolStripStatusLabel2.Text = Info(info_Text.已连接)))
               End Sub)
    End Sub
End Class
