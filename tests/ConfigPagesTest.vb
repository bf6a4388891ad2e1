''' <summary>
''' Walks the main window's page tree and checks the form each node opens. The first test does this
''' for three models in both languages. It requires the shared page form fr to be visible with the
''' node's own text. Exceptions raised on the UI thread are collected and asserted empty at the end,
''' so one failing page does not hide the rest. The second test puts 110 into IndataConfig before
''' the oil page opens, edits it, and confirms the edit reaches IndataConfig only when another page
''' is opened, not while the curve window is up.
''' </summary>
Public Class ConfigPagesTest
    Private Shared Function All(ByVal nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        ' Flattens the tree depth first: each node comes before its children, so a parent page is
        ' opened before its subpages.
        Return nodes.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(All(n.Nodes)))
    End Function

    <Fact>
    Public Sub EveryPageOpensForEachModelInBothLanguages()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Dim errors As New List(Of String)
                   ' Errors in UI handlers go to this list instead of stopping the loop, and
                   ' Assert.Empty reports them all at once.
                   AddHandler Application.ThreadException, Sub(s, e) errors.Add(e.Exception.Message)
                   For Each model In {m.HGM6520ToolStripMenuItem, m.HGM6560ToolStripMenuItem, m.HGM6510ToolStripMenuItem}
                       For Each language In {m.英文ToolStripMenuItem, m.中文ToolStripMenuItem}
                           model.PerformClick()
                           ' The model click must set the global ModuleName to the menu item's
                           ' text before any page is opened.
                           Assert.Equal(model.Text, ModuleName)
                           language.PerformClick()
                           For Each n In All(m.Tree_Main.Nodes).ToList()
                               m.Tree_Main.SelectedNode = n
                               Application.DoEvents()
                               Assert.True(fr.Visible, n.FullPath)
                               Assert.Equal(n.Text, fr.Text)
                           Next
                       Next
                   Next
                   Assert.Empty(errors)
               End Sub)
    End Sub

    <Fact>
    Public Sub APageShowsTheConfigAndWritesTheEditBackWhenLeft()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   IndataConfig(1) = 110
                   Open("油压1")
                   Dim page = CType(fr, Frm_Input_Analogue_Oil1)
                   Assert.Equal(110, page._OPInSet_Alarm_1.Value)
                   page._OPInSet_Alarm_1.Value = 120
                   page._OPCurve_Command_0.PerformClick()
                   Dim curve = Global.HGM6500.My.MyProject.Forms.Frm_curve
                   Assert.True(curve.Created)
                   Assert.Equal(Curve_Caption, curve.Text)
                   ' While the curve window is open the page neither writes nor reads.
                   ReadWriteFlag = False
                   ' Turning Enabled off and on is what would otherwise make the page write or
                   ' reload, so IndataConfig(1) must still be 110 afterwards.
                   page.Enabled = False
                   page.Enabled = True
                   Assert.Equal(110US, IndataConfig(1))
                   curve.Close()
                   Open("模拟显示")
                   ' Opening another page is what writes the edited 120 back.
                   Assert.Equal(120US, IndataConfig(1))
               End Sub)
    End Sub
End Class
