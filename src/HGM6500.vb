''' <summary>
''' Talks over a serial port to a controller module. Works sizes the shared buffers and sets the
''' port, then HGM6500_Main runs as a stepped state machine: one step per call, with WorkNum holding
''' the position. Those steps read configuration, live values, LCD text, calibration data and the
''' event log, and send commands flagged on ComCmd. Every transfer goes through ReadWriteData, which
''' leaves replies in InData. ModConfig and ModConfigSync mirror what was last read from the device,
''' while IndataConfig and IndataConfigSync hold the edited values, and WriteConfig sends only
''' entries where the two copies differ.
''' </summary>
Module HGM6500


    Public Sub Works()
        ModuleName = "HGM6510"

        ReDim IndataConfig(489)
        ReDim ModConfig(489)

        ReDim BitData(167)
        ReDim RealTimeData(124)
        ReDim JZCSData(28)
        ReDim JZSJData(53)

        IndataConfig_Init()
        HGM6500_Fun01_Action_init()
        Fun01_Name_init()

        ' Both copies start identical, so a WriteConfig called before any edit or read finds no
        ' differences and sends nothing.
        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)

        '同步机组地址初始化
        Mod_ComProtocol.InitSyncJZAddr()
        Initial_Value.Sync_Init()
        Define.InitConfigSync.CopyTo(Define.IndataConfigSync, 0)
        Define.InitConfigSync.CopyTo(Define.ModConfigSync, 0)


        For ii As UShort = 0 To 83
            ' 84 bytes are filled with ASCII spaces, matching the 42 registers that step 5 unpacks
            ' at two bytes each, so the display starts blank.
            LCD_Buffer(ii) = 32
        Next

        COM.BaudRate = 9600
        COM.DataBits = 8
        COM.StopBits = System.IO.Ports.StopBits.One
        ReadWords()
        MDI_Main.TmrWork.Enabled = True
    End Sub


    Public Function ReadConfig() As Boolean
        ReadConfig = False
        If Com_Hold Then Exit Function
        ReadWriteFlag = False
        fr.Enabled = False
        fr.Enabled = True
        ' Or, not OrElse, so the sync read is attempted even when the main read has already
        ' failed.
        If ReadModConfig(IndataConfig) = False Or ReadSyncJZ(IndataConfigSync) = False Then
            MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Critical)
        Else
            ReadConfig = True
        End If

    End Function
    ''' <summary>
    ''' Fills Data1 from three register blocks and then copies it into ModConfigSync, so what was
    ''' just read becomes the baseline WriteConfig compares against. Mapping: entries 0–1 come from
    ''' registers 1204–1205, and entries 2–16 from 1503–1517. Entry 17 comes from 1519, skipping
    ''' 1518. Entries 18–35 come from 2033–2050, entries 36–37 from 2031–2032, and entry 38 from
    ''' 2053. A failed read returns False with Data1 partly updated and ModConfigSync untouched.
    ''' </summary>
    Public Function ReadSyncJZ(ByRef Data1() As UShort) As Boolean
        Dim i As Integer = 0
        ReadSyncJZ = False
        If Not ReadWriteData(ModAddr, 3, 1204, 2) Then Exit Function '同步机组额定功率,延时
        Data1(0) = InData(0)
        Data1(1) = InData(1)
        If Not ReadWriteData(ModAddr, 3, 1503, 17) Then Exit Function '同步机组相关配置
        For i = 2 To 16
            Data1(i) = InData(i - 2)
        Next
        Data1(17) = InData(16)
        If Not ReadWriteData(ModAddr, 3, 2031, 23) Then Exit Function '同步机组电流互感器变比校准,KVAR
        For i = 18 To 35
            Data1(i) = InData(i - 18 + 2)
        Next
        Data1(36) = InData(0) '额定功率
        Data1(37) = InData(1)
        Data1(38) = InData(22) 'KVar
        Data1.CopyTo(ModConfigSync, 0)
        ReadSyncJZ = True
    End Function

    ''' <summary>
    ''' Writes one register per changed entry and drives the progress bar. The main table fills
    ''' 0–PerCount and the sync table fills the rest. Example with WriteSync set: main index 244 of
    ''' 489 gives 244*90/489 ≈ 44.9, shown as 45. Returns True only when the bar ends at exactly
    ''' 100, which needs the final index of the last loop to have been reached.
    ''' </summary>
    Public Function WriteConfig() As Boolean
        Dim i As Integer
        Dim PerCount As Byte = 100
        WriteConfig = False
        If Com_Hold Then Exit Function
        If WriteSync Then
            PerCount = 90
        End If
        For i = 0 To IndataConfig.GetLongLength(0) - 1
            If ModConfig(i) <> IndataConfig(i) Then
                ' Entries 204 and 205 are never written even if they differ. Main-table entry i
                ' goes to register 1000+i.
                If Not (i = 204 Or i = 205) Then
                    If Not ReadWriteData(0, 6, 1000 + i, IndataConfig(i)) Then '发送逆电流保护的命令码
                        If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.RetryCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Retry Then
                            ' Stepping back makes Next revisit the same index, so the failed
                            ' register is sent again.
                            i -= 1
                        Else
                            Exit For
                        End If
                    End If
                End If
            End If

            ' A Tag of 0 on the cancel button aborts at once: the bars are hidden and the result
            ' is False.
            If MDI_Main.ButCancelSet.Tag = 0 Then
                WriteConfig = False
                MDI_Main.ToolStripProgressBar1.Visible = False
                MDI_Main.ButCancelSet.Visible = False
                Exit Function
            End If
            MDI_Main.ToolStripProgressBar1.Value = i * PerCount / (IndataConfig.GetLongLength(0) - 1)
            MDI_Main.ToolStripProgressBar1.Visible = True
            MDI_Main.ButCancelSet.Visible = True
        Next
        If WriteSync Then
            For i = 0 To IndataConfigSync.GetLongLength(0) - 1
                If ModConfigSync(i) <> IndataConfigSync(i) Then
                    ' Sync entries do not map linearly; SyncJZAddr gives each one its register
                    ' address.
                    If Not ReadWriteData(0, 6, SyncJZAddr(i), IndataConfigSync(i)) Then   '发送命令码
                        If MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.RetryCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Retry Then
                            i -= 1
                        Else
                            Exit For
                        End If
                    End If
                End If

                If MDI_Main.ButCancelSet.Tag = 0 Then
                    WriteConfig = False
                    MDI_Main.ToolStripProgressBar1.Visible = False
                    MDI_Main.ButCancelSet.Visible = False
                    Exit Function
                End If
                MDI_Main.ToolStripProgressBar1.Value = PerCount + (i * (100 - PerCount)) / (IndataConfigSync.GetLongLength(0) - 1)
                MDI_Main.ToolStripProgressBar1.Visible = True
                MDI_Main.ButCancelSet.Visible = True
            Next
        End If

        If MDI_Main.ToolStripProgressBar1.Value = 100 Then
            WriteConfig = True
        End If
        MDI_Main.ToolStripProgressBar1.Visible = False
        MDI_Main.ButCancelSet.Visible = False
    End Function


    ''' <summary>
    ''' Each call does at most one step of a cycle. After step 11, the next call reaches Case Else
    ''' and sets WorkNum to 1 without doing anything. The call after that runs step 2, so step 1
    ''' (port opening and flag reset) runs only at start-up or after a failure has set WorkNum to 0.
    ''' </summary>
    Public Sub HGM6500_Main()
        Dim tmp As Integer
        WorkNum += 1
        ' A pending calibration write takes over any step past the first. It also keeps WorkNum at
        ' 11 on each call until step 11 clears the flag.
        If ComCmd.WriteJZData > 0 And WorkNum > 1 Then WorkNum = 11 '第11步
        Select Case WorkNum
            Case 1
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.RData = False
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ' Any calibration write still pending when a failure forces a restart is dropped
                ' here.
                ComCmd.WriteJZData = False
                ComCmd.RemoteControl = 0
                If Not Com_Err Then
                    If Not OpenCom() Then

                        WorkNum = 0
                        Exit Sub
                    End If
                Else
                    WorkNum = 0
                    Exit Sub
                End If
            Case 2
                If Not ComCmd.RModeConfig Then
                    ' Once RdConfigLink is 1, this branch does nothing. The read and model-menu
                    ' switch below therefore happen only once while the link flag stays set.
                    If RdConfigLink = 1 Then
                        Exit Sub
                    End If

                    If Not ReadModConfig(ModConfig) Or Not ReadSyncJZ(ModConfigSync) Then  '成功为true，
                        WorkNum = 0
                        Exit Sub
                    Else
                        RdConfigLink = 1
                    End If
                    ' Entry 196 holds a model code of 0, 1 or 2, which selects the matching menu
                    ' item. Any other value leaves the current selection.
                    If ModConfig(196) = 0 Then
                        MDI_Main.HGM6510ToolStripMenuItem.PerformClick()
                    ElseIf ModConfig(196) = 1 Then
                        MDI_Main.HGM6520ToolStripMenuItem.PerformClick()
                    ElseIf ModConfig(196) = 2 Then
                        MDI_Main.HGM6560ToolStripMenuItem.PerformClick()
                    End If

                Else
                    ' RModeConfig is set at step 1 and after a configuration write. This branch
                    ' refreshes both device mirrors and clears the flag only on success, so the
                    ' refresh is retried every cycle until it works.
                    If Not ReadModConfig(ModConfig) Or Not ReadSyncJZ(ModConfigSync) Then
                        Exit Sub
                    Else
                        ComCmd.RModeConfig = False
                    End If

                End If
            Case 3
                ' Three reads per cycle: 125 live-value registers from address 0, coil states from
                ' address 0 (only the first 11 words are kept), and 29 calibration registers from
                ' 1491. ReDim without Preserve rebuilds each array before the copy.
                If Not ReadWriteData(ModAddr, 3, 0, 125) Then
                    WorkNum = 0
                    Exit Sub
                End If
                ReDim RealTimeData(124)
                For tmp = 0 To 124
                    RealTimeData(tmp) = InData(tmp)
                Next
                If Not ReadWriteData(ModAddr, 1, 0, 168) Then  '为了读报警模块开关状态
                    WorkNum = 0
                    Exit Sub
                End If
                ReDim BitData(10)
                For tmp = 0 To 10
                    BitData(tmp) = InData(tmp)
                Next
                If Not ReadWriteData(ModAddr, 3, 1491, 29) Then
                    WorkNum = 0
                    Exit Sub
                End If
                ReDim JZCSData(28)
                For tmp = 0 To 28
                    JZCSData(tmp) = InData(tmp)
                Next
            Case 4
                '远程控制
                If ComCmd.RemoteControl = 0 Then Exit Sub

                ' RemoteControl holds the coil address plus one, so 0 means no command. &HFF00 is
                ' the standard coil-on value for function 5.
                If Not ReadWriteData(ModAddr, 5, ComCmd.RemoteControl - 1, &HFF00US) Then
                    WorkNum = 0
                    Exit Sub
                End If
                ComCmd.RemoteControl = 0
            Case 5
                If Not ComCmd.RLCDDisPlay Then Exit Sub
                If Not ReadWriteData(ModAddr, 3, 300, 42) Then
                    WorkNum = 0
                    Exit Sub
                End If

                For tmp = 0 To 41
                    ' Each register yields two display characters, high byte first.
                    LCD_Buffer(2 * tmp) = CByte(InData(tmp) >> 8)
                    LCD_Buffer(2 * tmp + 1) = CByte(InData(tmp) Mod 256)
                Next
            Case 6
                If Not ComCmd.RConfig Then Exit Sub
                If ReadConfig() Then
                    ' The message box toggles the page under Mono: it loads what was just read.
                    ReadWriteFlag = True
                    MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
                ReadWriteFlag = True
                ' The model menu is switched from the freshly read IndataConfig even when the read
                ' failed. Mains_display is called only for model code 0.
                If IndataConfig(196) = 0 Then
                    MDI_Main.HGM6510ToolStripMenuItem.PerformClick()
                    MDI_Main.Mains_display()
                ElseIf IndataConfig(196) = 1 Then
                    MDI_Main.HGM6520ToolStripMenuItem.PerformClick()
                ElseIf IndataConfig(196) = 2 Then
                    MDI_Main.HGM6560ToolStripMenuItem.PerformClick()
                End If
                fr.Enabled = False
                fr.Enabled = True
                ReadWriteFlag = False
                ComCmd.RConfig = False
            Case 7
                If Not ComCmd.WConfig Then Exit Sub
                ' Waiting until step 2 has cleared RModeConfig ensures ModConfig holds a current
                ' device read before WriteConfig compares against it.
                If ComCmd.RModeConfig Then Exit Sub
                ConfigFlag = True
                ' If entry 196 holds the same model code on both sides, the password dialog opens
                ' only at level 0 or 3, and the write happens only at level 1, 2, 4 or 5. If the
                ' model has changed, the dialog always opens and the write happens only at the
                ' same levels.
                If (ModConfig(196) = 0 And IndataConfig(196) = 0) Or (ModConfig(196) = 1 And IndataConfig(196) = 1) Or (ModConfig(196) = 2 And IndataConfig(196) = 2) Then
                    If OperatePower = 0 Or OperatePower = 3 Then
                        InPW.ShowDialog()
                    End If
                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 4 Or OperatePower = 5 Then
                        ReadWriteFlag = False
                        fr.Enabled = False
                        fr.Enabled = True
                        If WriteConfig() Then MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
                    End If
                Else
                    InPW.ShowDialog()
                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 4 Or OperatePower = 5 Then
                        ReadWriteFlag = False
                        fr.Enabled = False
                        fr.Enabled = True

                        If WriteConfig() Then MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
                    End If
                End If

                ComCmd.WConfig = False
                ' Setting the flag makes step 2 reread the device on the next cycle, so the
                ' mirrors pick up what was written.
                ComCmd.RModeConfig = True

            Case 8
                If Not ComCmd.ReadEventLog Then Exit Sub
                ReadEventlog()
                ComCmd.ReadEventLog = False

            Case 9
                If Not ComCmd.ClrEventLog Then Exit Sub
                '清空事件记录，密码为0，设置为1
                If OperatePower = 0 Then
                    InPW.ShowDialog()
                End If
                If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                    ' The result is not checked. Asking step 8 to reread the log refreshes the
                    ' list either way.
                    ReadWriteData(ModAddr, 12, &HFF, 1)
                End If

                ComCmd.ClrEventLog = False
                ComCmd.ReadEventLog = True

            Case 10
                If Not ComCmd.ReadJZData Then Exit Sub
                ' Of the 125 registers read, only the first 29 are kept. Index 23 of these chooses
                ' which calibration radio button is selected.
                If Not ReadWriteData(ModAddr, 3, 1491, 125) Then   '读取校准参数
                    WorkNum = 0
                    Exit Sub
                End If
                ReDim JZCSData(28)
                For tmp = 0 To 28
                    JZCSData(tmp) = InData(tmp)
                Next

                If Not ReadWriteData(ModAddr, 3, 2000, 54) Then   '读取校准时间
                    WorkNum = 0
                    Exit Sub
                End If
                ReDim JZSJData(53)
                For tmp = 0 To 53
                    JZSJData(tmp) = InData(tmp)
                Next
                ReadJZ = True
                ' When neither button is checked, the device value picks one. Otherwise the device
                ' value is re-applied only while no calibration write is pending and KvarPfFlag is
                ' clear, so a user's unsaved choice is not overwritten.
                If Not Frm_Calibrate_Load.RadioButton3.Checked And Not Frm_Calibrate_Load.RadioButton4.Checked Then
                    If JZCSData(23) = 0 Then
                        Frm_Calibrate_Load.RadioButton3.Checked = True
                    ElseIf JZCSData(23) = 1 Then
                        Frm_Calibrate_Load.RadioButton4.Checked = True
                    End If
                Else
                    If (Frm_Calibrate_Load.RadioButton3.Checked Or Frm_Calibrate_Load.RadioButton4.Checked) Then
                        If JZCSData(23) = 0 And ComCmd.WriteJZData = 0 And Not KvarPfFlag Then
                            Frm_Calibrate_Load.RadioButton3.Checked = True
                        ElseIf JZCSData(23) = 1 And ComCmd.WriteJZData = 0 And Not KvarPfFlag Then
                            Frm_Calibrate_Load.RadioButton4.Checked = True
                        End If
                    End If
                End If
            Case 11
                If ComCmd.WriteJZData = 0 Then Exit Sub
                ConfigFlag = False
                If OperatePower = 0 Or OperatePower = 2 Then
                    InPW.ShowDialog()
                End If
                If OperatePower = 1 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                    ' WriteJZData packs the device address in its upper 16 bits and the start
                    ' register in its lower 16. Example: &H107EF targets address 1, and buffer
                    ' index 3 goes to register 2031+3 = 2034.
                    For tmp = 0 To (JZDataBuf.Length - 1)
                        If Not JZDataBuf(tmp) = &HFFFFUS Then '无穷大表示此功能字不能修改
                            If Not ReadWriteData(ComCmd.WriteJZData >> 16, 6, (ComCmd.WriteJZData And &HFFFF) + tmp, JZDataBuf(tmp)) Then  '发送命令码
                                WorkNum = 0
                                KvarPfFlag = False
                                Exit Sub
                            End If
                        End If
                    Next
                End If
                ComCmd.WriteJZData = 0
                KvarPfFlag = False
            Case Else
                WorkNum = 1
        End Select
    End Sub
    ''' <summary>
    ''' Request 0 returns a header: the low byte is the record count and the high byte is a split
    ''' index. For fewer than 200 records, records are requested from the count down to 1. In these
    ''' records the event code is the high byte of the first word, and each later byte is turned
    ''' into one character of the date or time. For 200 or more records, the event code is the whole
    ''' first word and the date fields are written as numbers. Each loop stops at the first failed
    ''' read or unnamed code, leaving later rows empty.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        Dim tmpData1 As Byte
        Dim tmpData2 As Byte
        Dim tmpData3 As Byte
        Dim i, ii As Byte
        Dim tmpstring() As String
        Dim tmp As Byte
        If Not ReadWriteData(ModAddr, 12, 0, 1, 17) Then Return False
        tmpData3 = CByte(InData(0) >> 8)
        tmpData1 = CByte(InData(0) Mod 256)
        If tmpData1 = 0 Then
            ReDim EventLog(0, 0)
        Else

            ' Four columns are allocated but only three are filled.
            ReDim EventLog(tmpData1 - 1, 3)
            ii = 0


            If tmpData1 < 200 Then
                For i = 1 To tmpData1
                    If Not ReadWriteData(ModAddr, 12, tmpData1 - i + 1, 1, 17) Then Exit For
                    If EventLogName((InData(0) >> 8)) = "" Then Exit For
                    EventLog(ii, 0) = EventLogName((InData(0) >> 8))
                    EventLog(ii, 1) = String.Concat("20", Chr(InData(0) Mod 256), Chr(InData(1) >> 8), "-", Chr(InData(1) Mod 256), Chr(InData(2) >> 8), "-", Chr(InData(2) Mod 256), Chr(InData(3) >> 8))
                    EventLog(ii, 2) = String.Concat(Chr(InData(3) Mod 256), Chr(InData(4) >> 8), ":", Chr(InData(4) Mod 256), Chr(InData(5) >> 8), ":", Chr(InData(5) Mod 256), Chr(InData(6) >> 8))

                    ii += 1
                Next

            Else
                If tmpData3 = 0 Then
                    For i = 1 To 200
                        If Not ReadWriteData(ModAddr, 12, 200 - i + 1, 1, 17) Then Exit For
                        If EventLogName((InData(0))) = "" Then Exit For
                        EventLog(ii, 0) = EventLogName((InData(0)))
                        EventLog(ii, 1) = "20" & InData(1) & "-" & InData(2) & "-" & InData(3)
                        EventLog(ii, 2) = InData(4) & ":" & InData(5) & ":" & InData(6)

                        ii += 1
                    Next
                Else
                    ' Here the split index marks where reading wraps. Example with split 5:
                    ' requests 5, 4, 3, 2, 1, then 200, 199 and so on down to 6, for 200 records
                    ' in all.
                    For i = 1 To tmpData3
                        If Not ReadWriteData(ModAddr, 12, tmpData3 - i + 1, 1, 17) Then Exit For
                        If EventLogName((InData(0))) = "" Then Exit For
                        EventLog(ii, 0) = EventLogName((InData(0)))
                        EventLog(ii, 1) = "20" & InData(1) & "-" & InData(2) & "-" & InData(3)
                        EventLog(ii, 2) = InData(4) & ":" & InData(5) & ":" & InData(6)
                        ii += 1

                    Next
                    For i = (tmpData3 + 1) To 200
                        If Not ReadWriteData(ModAddr, 12, 200 - i + tmpData3 + 1, 1, 17) Then Exit For
                        If EventLogName((InData(0))) = "" Then Exit For
                        EventLog(ii, 0) = EventLogName((InData(0)))
                        EventLog(ii, 1) = "20" & InData(1) & "-" & InData(2) & "-" & InData(3)
                        EventLog(ii, 2) = InData(4) & ":" & InData(5) & ":" & InData(6)

                        ii += 1

                    Next
                End If

            End If
        End If
        ' Starting this timer happens even when the record loops stopped early. The function
        ' returns False only when the header read fails.
        frm历史记录.Timer1.Enabled = True
        Return True

    End Function

End Module
