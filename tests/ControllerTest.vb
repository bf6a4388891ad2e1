Imports System.IO

''' <summary>The jobs that talk to the controller, against the stand-in, as the program polls it.</summary>
Public Class ControllerTest
    <Fact>
    Public Sub ConnectsOffersToReadAndFallsBackWhenTheControllerStops()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   ' The status label text is compared with Info, so it follows whichever language
                   ' is current.
                   Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.已连接)))
                   ' The prompt came at the first connection, in the language of that moment.
                   Assert.True(Ui.WaitFor(Function() Ui.Seen.Any(Function(t) t.Contains(info_Text_C(info_Text.通讯已连接是否读取配置)) Or t.Contains(info_Text_E(info_Text.通讯已连接是否读取配置)))))
                   ' The second line of the pids file is the controller's process id.
                   Dim pid = File.ReadAllLines(Path.Combine(Program.Folder, "../../../../stubs/bin/controller.pids"))(1)
                   ' SIGSTOP freezes the controller without closing its end of the port, so
                   ' replies just stop and the program must notice it has lost the link.
                   Process.Start("kill", "-STOP " & pid).WaitForExit()
                   Try
                       Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.未连接)))
                   Finally
                       ' Resuming in Finally means a failed assertion never leaves the controller
                       ' frozen for later tests.
                       Process.Start("kill", "-CONT " & pid).WaitForExit()
                   End Try
                   Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.已连接)))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadConfigBringsTheControllersValues()
        Program.Start()
        Ui.Run(Sub()
                   Open("模拟显示")
                   ' The controller keeps config word i at register 1000+i, so 91 must come back
                   ' as IndataConfig(3). Register 2053 is sync entry 38 in both SyncRegister and
                   ' InitSyncJZAddr.
                   SetReg(1003, 91)
                   SetReg(2053, 3)
                   Program.Main().读取配置RToolStripMenuItem.PerformClick()
                   ' RConfig turning false is the sign that the read job has finished.
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.RConfig))
                   Assert.Equal(91US, IndataConfig(3))
                   Assert.Equal(3US, IndataConfigSync(38))
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteConfigSendsChangedRegistersBehindThePasswordAndCancelStopsIt()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("模拟显示")
                   ' Menu: confirmed by the message box, asked for the password at level 0.
                   IndataConfig(3) = CUShort(ModConfig(3) + 1)
                   Enter(PwWrite)
                   m.写入配置WToolStripMenuItem.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.WConfig And Not ComCmd.RModeConfig))
                   Assert.Equal(IndataConfig(3), Reg(1003))
                   ' A write that runs to the end leaves the progress bar at 100.
                   Assert.Equal(100, m.ToolStripProgressBar1.Value)
                   ' Toolbar: confirmed by FrmWarning; level 2 is kept, so no password is asked.
                   IndataConfigSync(38) = CUShort(ModConfigSync(38) + 1)
                   WriteSync = True
                   ' Ui.Answer is set up before the click, so the OK press is ready when the
                   ' warning form appears.
                   Ui.Answer("FrmWarning", Sub(f) CType(f, FrmWarning).OK_Button.PerformClick())
                   m.ToolStripButton8.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.WConfig And Not ComCmd.RModeConfig))
                   Assert.Equal(IndataConfigSync(38), Reg(2053))
                   ' Cancel, pressed while the write runs, stops it before the last register.
                   For i = 300 To 489
                       ' Mod 60000 keeps the sum inside UShort: a stored 59999 becomes 0 instead
                       ' of overflowing CUShort at 65535.
                       IndataConfig(i) = CUShort((ModConfig(i) + 1) Mod 60000)
                   Next
                   ' Polls every 20 ms and presses Cancel on the first tick the button is visible.
                   ' Stopping the timer first makes it press only once.
                   Dim cancel As New Timer With {.Interval = 20}
                   AddHandler cancel.Tick, Sub()
                                               If m.ButCancelSet.Visible Then
                                                   cancel.Stop()
                                                   m.ButCancelSet.PerformClick()
                                               End If
                                           End Sub
                   cancel.Start()
                   Ui.Answer("FrmWarning", Sub(f) CType(f, FrmWarning).OK_Button.PerformClick())
                   m.ToolStripButton8.PerformClick()
                   ' Writing 190 changed registers takes longer, hence the 30000 ms limit.
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.WConfig And Not ComCmd.RModeConfig, 30000))
                   ' Register 1489 holds the last changed word (1000 + 489), so a mismatch there
                   ' shows the write stopped early.
                   Assert.NotEqual(IndataConfig(489), Reg(1489))
                   ' A changed model asks for the password again, and calibrate rights write nothing.
                   IndataConfig(196) = CUShort((ModConfig(196) + 1) Mod 3)
                   Enter(PwCal)
                   m.写入配置WToolStripMenuItem.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.WConfig And Not ComCmd.RModeConfig))
                   Assert.NotEqual(IndataConfig(196), Reg(1196))
                   ' Copying ModConfig back leaves no changed values pending once the test ends.
                   ModConfig.CopyTo(IndataConfig, 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnOpenPageShowsWhatIsReadAndKeepsItsEditThroughTheWrite()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main()
                   Open("起动电池")
                   Dim page = CType(fr, Frm_Engine_Bat)
                   ' Under Mono the message boxes on the way toggle the page as well.
                   SetReg(1041, 84)
                   m.读取配置RToolStripMenuItem.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.RConfig))
                   Assert.Equal(84, page._Bat_VSet_0.Value)
                   page._Bat_VSet_0.Value = 82
                   Enter(PwWrite)
                   m.写入配置WToolStripMenuItem.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not ComCmd.WConfig And Not ComCmd.RModeConfig))
                   Assert.Equal(82US, Reg(1041))
                   ' After the write the page still holds 82, so the read done around the write
                   ' has not reset the edit.
                   Assert.Equal(82, page._Bat_VSet_0.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnalogDisplayShowsTheLcdAndSendsKeys()
        Program.Start()
        Ui.Run(Sub()
                   Open("模拟显示")
                   ' Before each read, the controller's Refresh packs four 21-character lines into
                   ' registers 300-341, two ASCII characters per register. One of these lines is
                   ' "MODE: " and the mode.
                   Dim lcd = Function() Text.Encoding.ASCII.GetString(LCD_Buffer)
                   Assert.True(Ui.WaitFor(Function() lcd().Contains("MODE:")))
                   Dim page = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm模拟显示), Frm模拟显示)
                   page.Button11.PerformClick()
                   ' Coil 3 sets AUTO. SetMode makes only that mode's LED bit true, so 156 is set
                   ' and STOP's 153 is cleared.
                   Assert.True(Ui.WaitFor(Function() lcd().Contains("MODE: AUTO") And BitState(156) And Not BitState(153)))
                   page.Button8.PerformClick()
                   Assert.True(Ui.WaitFor(Function() lcd().Contains("MODE: STOP") And BitState(153)))
                   ' The 126 x 64 dots fill the LCD box to within a dot and stay inside it: drawn on
                   ' a canvas twice its size, nothing lands beyond it.
                   Dim canvas As New Drawing.Bitmap(page.LCD.Width * 2, page.LCD.Height * 2)
                   ' Drawing is redirected onto the oversized canvas so that dots landing outside
                   ' the box can be detected.
                   page.G = Drawing.Graphics.FromImage(canvas)
                   ' The condition is never true, so WaitFor simply waits the full 1500 ms while
                   ' the display redraws into the canvas.
                   Ui.WaitFor(Function() False, 1500)
                   ' Restores on-screen drawing before the pixel checks.
                   page.G = page.LCD.CreateGraphics()
                   Dim box = page.LCD.ClientSize
                   ' The pixel 127 and 65 dots in from the box's right and bottom edges must be
                   ' painted, while the first column and row past the box stay transparent.
                   Assert.NotEqual(0, CInt(canvas.GetPixel(box.Width - 127, box.Height - 65).A))
                   Assert.Equal(0, CInt(canvas.GetPixel(box.Width, 0).A))
                   Assert.Equal(0, CInt(canvas.GetPixel(0, box.Height).A))
               End Sub)
    End Sub

    <Fact>
    Public Sub EventLogListsTheEventsAndClearEmptiesIt()
        Program.Start()
        Ui.Run(Sub()
                   Open("历史记录")
                   Dim page = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm历史记录), Frm历史记录)
                   page.ReadEvent_Command.PerformClick()
                   ' The grid's row count is compared before and after the clear. The empty log
                   ' afterwards still gives a count of 1, so the grid holds one row beyond the
                   ' event records.
                   Assert.True(Ui.WaitFor(Function() page.DataGridView1.RowCount = 4))
                   Assert.Equal(EventLogName(101), page.DataGridView1.Item(1, 0).Value)
                   Assert.Equal("2025-12-10", page.DataGridView1.Item(2, 0).Value)
                   Assert.Equal("08:15:00", page.DataGridView1.Item(3, 2).Value)
                   Enter(PwWrite)
                   ' Clearing sends record &HFF, which empties the controller's list. The grid
                   ' then reads zero records back.
                   page.ClearLog_Command.PerformClick()
                   Assert.True(Ui.WaitFor(Function() page.DataGridView1.RowCount = 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub DateTimeShowsTheModuleClockAndSetChangesIt()
        Program.Start()
        Ui.Run(Sub()
                   Open("日期/时间")
                   Dim page = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm_Calibrate_DateTime), Frm_Calibrate_DateTime)
                   page.DateTimePicker1.Value = New Date(2031, 5, 6)
                   page.DateTimePicker2.Value = New Date(2031, 5, 6, 7, 8, 9)
                   Enter(PwCal)
                   ' The controller turns each BCD write to registers 0-5 into a clock offset from
                   ' the real time. That offset is what later reads of 99-101 report.
                   page.TimeSet_Command.PerformClick()
                   Ui.WaitFor(Function() page.Date_Label.Text = New Date(2031, 5, 6).ToShortDateString())
                   Assert.Equal(New Date(2031, 5, 6).ToShortDateString(), page.Date_Label.Text)
                   ' Only hour and minute are checked, because seconds keep running between the
                   ' set and the read.
                   Assert.StartsWith("07:08:", page.Time_Label.Text)
                   ' Setting back to the PC time removes the offset, so later tests see today's
                   ' date on the controller.
                   page.PCTime_Command.PerformClick()
                   Ui.WaitFor(Function() page.Date_Label.Text = Today.ToShortDateString())
                   Assert.Equal(Today.ToShortDateString(), page.Date_Label.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationPagesShowTheControllersValuesAndWriteThem()
        Program.Start()
        Ui.Run(Sub()
                   Open("累计运行")
                   Dim acc = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm_Calibrate_Accumulated), Frm_Calibrate_Accumulated)
                   acc._RunText_2.Text = "42"
                   Enter(PwCal)
                   acc.RunNumSet_Command.PerformClick()
                   ' The controller copies writes at 1491-1502 into registers 75-87, where a read
                   ' back finds them. The label shows 42 only after that round trip.
                   Assert.True(Ui.WaitFor(Function() acc._Run_Label_1.Text = "42"))

                   Open("负载控制")
                   Dim load1 = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm_Calibrate_Load1), Frm_Calibrate_Load1)
                   load1.HScrollBar1.Value = 37
                   load1.Button2.PerformClick()
                   Assert.True(Ui.WaitFor(Function() load1.Label33.Text = "37 %"))

                   Open("负载大小")
                   Dim load = CType(Application.OpenForms.Cast(Of Form).First(Function(f) TypeOf f Is Frm_Calibrate_Load), Frm_Calibrate_Load)
                   load.ComboBox1.SelectedIndex = 1
                   load.Button2.PerformClick()
                   ' Register 1519 is sync entry 17. WriteJZData back at 0 marks the sync write as
                   ' done.
                   Assert.True(Ui.WaitFor(Function() ComCmd.WriteJZData = 0 And JZCSData(28) = 1))
                   Assert.Equal(1US, Reg(1519))
                   ' In pf units an import beyond the reactive rating is pulled back and stays an import.
                   ModConfig(262) = 100
                   ModConfig(263) = 30
                   load.RadioButton4.Checked = True
                   load.HScrollBar8.Value = -500
                   load.HScrollBar7.Value = 200
                   ' -500 is outside the allowed range, so the bar must end between -499 and -1:
                   ' smaller in size and still negative.
                   Assert.InRange(load.HScrollBar8.Value, -499, -1)
               End Sub)
    End Sub
End Class
