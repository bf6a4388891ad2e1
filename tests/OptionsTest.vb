''' <summary>The toolbar's port and address, the logo menu and the about box.</summary>
Public Class OptionsTest
    <Fact>
    Public Sub PortListAndAddressChooseWhichControllerAnswers()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("模拟显示")
                   ' After the refresh, the list holds /dev/ttyUSB0, which is also the chosen
                   ' ComPort.
                   m.ToolStripButton7.PerformClick()
                   Assert.Contains("/dev/ttyUSB0", m.ToolStripSplitButton1.Items.Cast(Of String)())
                   Assert.Equal("/dev/ttyUSB0", ComPort)
                   Try
                       ' Out of 1..254 becomes 1; no controller answers at 7.
                       m.ToolStripTextBox3.Text = "300"
                       Assert.Equal(1, CInt(ModAddr))
                       m.ToolStripTextBox3.Text = "7"
                       Assert.Equal(7, CInt(ModAddr))
                       Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.未连接)))
                   Finally
                       ' In Finally, so later tests still reach the controller at address 1 even
                       ' when an assertion failed.
                       m.ToolStripTextBox3.Text = "1"
                   End Try
                   Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.已连接)))
               End Sub)
    End Sub

    <Fact>
    Public Sub LogoMenuShowsAndHidesTheLogo()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   ' Starting from the current state lets the test pass whether the logo was shown
                   ' or not. The second click puts it back.
                   Dim shown = m.PictureBox1.Visible
                   m.Logo显示ToolStripMenuItem.PerformClick()
                   Assert.Equal({Not shown, Not shown}, {m.PictureBox1.Visible, LogoDisplay})
                   m.Logo显示ToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Program.Start()
        Ui.Run(Sub()
                   Dim before = Ui.Seen.Count
                   Program.Main().关于AToolStripMenuItem.PerformClick()
                   ' The about box must hold both the about message and the version prefixed with
                   ' V.
                   Assert.Contains(Ui.Seen.Skip(before), Function(t) t.Contains(Info(info_Text.关于)) And t.Contains("V" & Application.ProductVersion))
               End Sub)
    End Sub
End Class
