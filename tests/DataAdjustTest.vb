''' <summary>
''' Drives the calibration page through the main form. A Ctrl+J then Ctrl+Z key pair reveals and
''' selects the hidden "数据校准" node, and the calibration password unlocks the page. Each button's
''' write is confirmed by waiting for ComCmd.WriteJZData to fall to zero and by reading registers
''' back with Reg. The same key pair hides the node again.
''' </summary>
Public Class DataAdjustTest
    ''' <summary>
    ''' Calls the form's private KeyPress handler by reflection, with the form as sender, so keys
    ''' arrive without focus or real input.
    ''' </summary>
    Private Shared Sub Press(ByVal m As MDI_Main, ByVal key As Char)
        m.GetType().GetMethod("MDI_Main_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {m, New KeyPressEventArgs(key)})
    End Sub

    <Fact>
    Public Sub CtrlJZOpensThePageWhoseStepsResetsAndEntriesReachTheController()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("模拟显示")
                   Assert.Empty(m.Tree_Main.Nodes.Find("数据校准", True))
                   ' Char 10 is what Ctrl+J types and 26 is Ctrl+Z.
                   Press(m, vbLf)
                   Press(m, ChrW(26))
                   Dim page = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm_Calibrate_VoltCurrent), Frm_Calibrate_VoltCurrent)
                   Assert.Equal("数据校准", m.Tree_Main.SelectedNode.Name)
                   Enter(PwCal)
                   page.Button31.PerformClick()
                   Assert.True(Ui.WaitFor(Function() ComCmd.WriteJZData = 0 And JZSJData(18) = 960))
                   ' The condition never holds, so this only pumps messages for 1.2 s between the
                   ' two writes.
                   Ui.WaitFor(Function() False, 1200)
                   page.Button38.PerformClick()
                   Assert.True(Ui.WaitFor(Function() ComCmd.WriteJZData = 0 And JZSJData(18) = 961))
                   Assert.Equal(960US, Reg(2019))
                   page.NumericUpDown20.Value = 95.5D
                   page.Button26.PerformClick()
                   ' The shown 95.5 reaches JZSJData(21) as 955, ten times the value.
                   Assert.True(Ui.WaitFor(Function() ComCmd.WriteJZData = 0 And JZSJData(21) = 955))
                   Dim before = Ui.Seen.Count
                   page.NumericUpDown20.Value = 50
                   page.Button26.PerformClick()
                   ' Entering 50 is refused before any write. The flag stays zero, the error box
                   ' appears, and register 2021 keeps 955.
                   Assert.Equal(0UI, ComCmd.WriteJZData)
                   Assert.True(Ui.WaitFor(Function() Ui.Seen.Skip(before).Any(Function(t) t.Contains(Info(info_Text.误差太大_不能写入)))))
                   Assert.Equal(955US, Reg(2021))
                   Press(m, vbLf)
                   Press(m, ChrW(26))
                   Assert.Empty(m.Tree_Main.Nodes.Find("数据校准", True))
               End Sub)
    End Sub
End Class
