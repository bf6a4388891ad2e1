Imports System.IO

Public Class FilesTest
    ''' <summary>
    ''' Each call gives a new GUID name in the temp folder, so runs do not share a file. The files
    ''' are left behind.
    ''' </summary>
    Private Shared Function TempFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".hgm")
    End Function

    <Fact>
    Public Sub SaveWritesThePagesEditAndOpenReadsItBackWithItsModel()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Dim file = TempFile()
                   Open("油压1")
                   ' The model checked here is what Save writes as the file's second field.
                   m.HGM6560ToolStripMenuItem.PerformClick()
                   Dim page = CType(fr, Frm_Input_Analogue_Oil1)
                   page._OPInSet_Alarm_1.Value = 121
                   Ui.ChooseFile(file)
                   m.另存为AToolStripMenuItem.PerformClick()
                   ' The file is comma-separated quoted fields. After the first field come the
                   ' model, then "1", then the edited alarm value, each still in quotes.
                   Assert.Equal({"""HGM6560""", """1""", """121"""}, IO.File.ReadAllText(file).Split(","c).Skip(1).Take(3).ToArray())
                   ' Save goes to the same file without asking.
                   page._OPInSet_Alarm_1.Value = 122
                   m.保存SToolStripMenuItem.PerformClick()
                   Assert.Equal("""122""", IO.File.ReadAllText(file).Split(","c)(3))

                   ' Switching the model and editing the page before Open shows that Open brings
                   ' back both the saved model and the saved value over these.
                   m.HGM6510ToolStripMenuItem.PerformClick()
                   page._OPInSet_Alarm_1.Value = 130
                   Ui.ChooseFile(file)
                   m.打开OToolStripMenuItem.PerformClick()
                   Assert.Equal("HGM6560", ModuleName)
                   Assert.True(m.HGM6560ToolStripMenuItem.Checked)
                   ' The saved 122 is restored into IndataConfig(1) and shown again on the page.
                   Assert.Equal(122US, IndataConfig(1))
                   Assert.Equal(122, CType(fr, Frm_Input_Analogue_Oil1)._OPInSet_Alarm_1.Value)
                   Assert.Equal(file, m.ToolStripTextBox4.Text)
                   ' All tests share the one started program, and the others expect HGM6510.
                   m.HGM6510ToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub NewReturnsToTheDefaultsAndKeepsTheModel()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("油压1")
                   m.HGM6520ToolStripMenuItem.PerformClick()
                   ' Seven above the default makes New's reset visible.
                   CType(fr, Frm_Input_Analogue_Oil1)._OPInSet_Alarm_1.Value = InitConfig(1) + 7
                   m.新建NToolStripMenuItem.PerformClick()
                   Assert.Equal(CInt(InitConfig(1)), CType(fr, Frm_Input_Analogue_Oil1)._OPInSet_Alarm_1.Value)
                   Assert.Equal(1US, IndataConfig(196))
                   Assert.Equal("HGM6520", ModuleName)
                   ' New leaves the toolbar's file box empty.
                   Assert.Equal("", m.ToolStripTextBox4.Text)
                   m.HGM6510ToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileOfAnotherKindOrThatCannotBeRead()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("模拟显示")
                   m.HGM6510ToolStripMenuItem.PerformClick()
                   ' A known value is set directly, so a refused Open can be seen to leave the
                   ' configuration and model untouched.
                   IndataConfig(1) = 125
                   For Each c In {("""V1.0.0.0"",""HGM9999"",""1"",""99""", Info(info_Text.文件类型错误)),
                                  ("""Vx"",""HGM6560"",""1"",""99""", Info(info_Text.打开文件时出错))}
                       Dim file = TempFile()
                       IO.File.WriteAllText(file, c.Item1)
                       ' Counting the boxes seen so far limits the check to those raised by this
                       ' Open.
                       Dim before = Ui.Seen.Count
                       Ui.ChooseFile(file)
                       m.打开OToolStripMenuItem.PerformClick()
                       Assert.Contains(Ui.Seen.Skip(before), Function(t) t.Contains(c.Item2))
                       Assert.Equal(125US, IndataConfig(1))
                       Assert.Equal("HGM6510", ModuleName)
                   Next
               End Sub)
    End Sub
End Class
