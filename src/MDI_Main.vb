' Main MDI window of a configuration tool. Selecting a node in the tree closes the current child
' page held in the shared variable fr and opens another one maximized inside this window. The menu
' handlers work on two shared arrays, IndataConfig and IndataConfigSync: New resets them from
' defaults, while Save and Save As write them to a text file. Before the arrays are reset or
' written, fr is disabled and re-enabled with ReadWriteFlag set first. Mains_display adds the
' mains branch to the tree when any of nine configuration bytes equals 31.
Imports System.Windows.Forms
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System
Imports System.Threading
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Partial Public Class MDI_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts its ticks in Tag and blinks the control held in FlashHScroll.
    ''' </summary>
    Public WithEvents Tmr_FlashHScroll As System.Windows.Forms.Timer
    Friend WithEvents Tree_Main As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Shows the Text of the selected tree node as the page title.
    ''' </summary>
    Friend WithEvents But_title As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds the path of the current configuration file, and Save reads it back from here.
    ''' </summary>
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Closes the previous page before choosing the next one. Pages are matched by node Name, not
    ''' Text: Mains_display gives nodes Chinese Names in both languages and translates only the
    ''' Text.
    ''' </summary>
    Private Sub Tree_Main_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Tree_Main.AfterSelect
      
        fr.Close()
        StopCompare = False
		Select Case e.Node.Name

            Case "模块配置"
                fr = Frm_Application
            Case "应用"
                fr = Frm_Application
            Case "市电"
                fr = Frm_Mains_VoltFreq
            Case "电压/频率"
                fr = Frm_Mains_VoltFreq
            Case "电流/功率"
                fr = Frm_Mains_CurrentPower
            Case "市电解裂"
                fr = Frm_Mains_Decoupling
            Case "发电"
                ' When byte 196 is 2 the generator branch opens the sync page with Panel1 hidden
                ' and Panel2 moved up to its place; for any other value it opens the voltage alarm
                ' page.
                If IndataConfig(196) = 2 Then
                    Frm_GENS_AutoSync.Panel1.Visible = False
                    Frm_GENS_AutoSync.Panel2.Top = Frm_GENS_AutoSync.Panel1.Top
                    Frm_GENS_AutoSync.Panel2.Visible = True
                    fr = Frm_GENS_AutoSync
                Else
                    fr = Frm_GENS_Volt_Alarm
                End If
            Case "电压报警"
                fr = Frm_GENS_Volt_Alarm
            Case "频率报警"
                fr = Frm_GENS_Freq_Alarm
            Case "电流"
                fr = Frm_GENS_Current
            Case "功率"
                fr = Frm_GENS_Power
            Case "同步/装载控制", "自动同步"
                If IndataConfig(196) = 2 Then
                    Frm_GENS_AutoSync.Panel1.Visible = False
                    Frm_GENS_AutoSync.Panel2.Top = Frm_GENS_AutoSync.Panel1.Top
                    Frm_GENS_AutoSync.Panel2.Visible = True
                End If
                fr = Frm_GENS_AutoSync
            Case "同步检测"
                fr = Frm_GENS_CheckSync
            Case "负载分配"
                If IndataConfig(196) = 2 Then
                    With Frm_GENS_Load
                        .GroupBox1.Visible = False
                        .GroupBox2.Visible = False
                        .GroupBox4.Visible = False
                        .GroupBox3.Top = .GroupBox1.Top
                        ' Centers GroupBox3 in Panel1. For example, with Panel1 601 wide and
                        ' GroupBox3 400 wide, 201 / 2 gives 100.5, which is rounded to even and
                        ' stored as 100.
                        .GroupBox3.Left = (.Panel1.Width - .GroupBox3.Width) / 2
                    End With
                End If
                fr = Frm_GENS_Load
            Case "多机同步设置"
                fr = Frm_GENS_MultiSet
            Case "发动机"
                fr = Frm_Engine_Crank
            Case "起动机分离"
                fr = Frm_Engine_Crank
            Case "转速设置"
                fr = Frm_Engine_Speed
            Case "起动电池"
                fr = Frm_Engine_Bat
            Case "保养控制"
                fr = Frm_Engine_Maintenance
            Case "进气口温度"
                fr = Frm_Engine_inlet
            Case "输入"
                fr = Frm_Input_Analogue_Oil1
            Case "模拟量"
                fr = Frm_Input_Analogue_Oil1
            Case "油压1"
                fr = Frm_Input_Analogue_Oil1
            Case "温度1"
                fr = Frm_Input_Analogue_Temp1
            Case "液位"
                fr = Frm_Input_Analogue_FuelLevel
            Case "油压2"
                fr = Frm_Input_Analogue_Oil2
            Case "温度2"
            Case "开关量"
                fr = Frm_Input_Digital
            Case "输出"
                fr = Frm_Out_Relay
            Case "LEDS"
                fr = Frm_LEDS
            Case "定时器"
                fr = Frm_Timer_Start
            Case "起动定时器"
                fr = Frm_Timer_Start
            Case "装载/停机定时器"
                fr = Frm_Timer_LoadStop
            Case "其它定时器"
                fr = Frm_Timer_Other
            Case "调度"
                fr = Frm_Scueduler
            Case "模块校准"
                fr = Frm_Calibrate_DateTime
            Case "日期/时间"
                fr = Frm_Calibrate_DateTime
            Case "累计运行"
                fr = Frm_Calibrate_Accumulated
            Case "保养复位"
                fr = Frm_Calibrate_Maintenance
            Case "同步/装载"
                fr = Frm_Calibrate_MultiSet
            Case "多机通讯"
                fr = Frm_Calibrate_MultiSet
            Case "同步控制"
                fr = Frm_Calibrate_Sync
            Case "负载控制"
                fr = Frm_Calibrate_Load1
            Case "负载大小"
                fr = Frm_Calibrate_Load
            Case "GOV/AVR"
                fr = Frm_Calibrate_GOVAVR
            Case "数据校准"
                fr = Frm_Calibrate_VoltCurrent
            Case "其它"
                fr = Frm_Other
            Case "系统"
                fr = Frm_System
            Case "模块监控"
                fr = Frm模拟显示
            Case "模拟显示"
                fr = Frm模拟显示
            Case "状态显示"
                fr = Frm状态显示
            Case "发动机显示"
                fr = Frm发动机
            Case "电量显示"
                fr = Frm电量
            Case "历史记录"
                fr = Frm历史记录
        End Select

		' The page caption and title button take the node's displayed, language-dependent Text.
		fr.Text = e.Node.Text
		Me.Text = ModuleName
		But_title.Text = e.Node.Text
		fr.AutoScroll = True
		' AutoSize stays off: under Mono a maximized MDI page that also sizes itself to its content
		' resizes without end.
		fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
		fr.MdiParent = Me
		fr.ControlBox = False
		fr.WindowState = FormWindowState.Maximized
		' Show runs only after MdiParent and Maximized are set, so the page first appears already
		' docked and full-size.
		fr.Show()

	End Sub
    Private Sub Tmr_FlashHScroll_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_FlashHScroll.Tick
        If FlashHScroll IsNot Nothing Then
            ' Starting from Tag 0 with the control visible, ticks 1 to 6 hide and show it three
            ' times. On tick 6 Tag reaches 6 while the control is visible, so the timer stops with
            ' the control left showing.
            Tmr_FlashHScroll.Tag += 1
            FlashHScroll.Visible = Not FlashHScroll.Visible
            If Tmr_FlashHScroll.Tag >= 6 And FlashHScroll.Visible Then
                Tmr_FlashHScroll.Tag = 0
                Tmr_FlashHScroll.Enabled = False
                FlashHScroll = Nothing
            End If
        Else
            ' If FlashHScroll was cleared elsewhere, the counter is reset so the next blink starts
            ' from zero.
            Tmr_FlashHScroll.Tag = 0
            Tmr_FlashHScroll.Enabled = False
        End If
    End Sub ''控制滚动条闪动

	''' <summary>
	''' End stops the whole process at once, not just this window.
	''' </summary>
	Private Sub MDI_Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End

	End Sub

	''' <summary>
	''' ComData_Err is set before the four init calls, which run in this fixed order.
	''' </summary>
	Private Sub MDI_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		ComData_Err = True

		Call SysInit()

		Call Linguister()

		Call LoadData()

		Call Works()

		Me.Text = ModuleName

	End Sub

	Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
		Dim tmpbyte As Byte
		' Byte 196 is saved so the reset keeps it; every other value comes from the defaults.
		tmpbyte = IndataConfig(196)

		' CopyTo starts at index 0, so IndataConfig must be at least as long as InitConfig.
		InitConfig.CopyTo(IndataConfig, 0)
		IndataConfig(196) = tmpbyte

		InitConfigSync.CopyTo(IndataConfigSync, 0)
		' Clearing the path makes the next Save fall through to Save As.
		ToolStripTextBox4.Text = ""
		ReadWriteFlag = True

		' ReadWriteFlag is True only for this one toggle of the current page.
		fr.Enabled = False
		fr.Enabled = True
		' Back to storing: under Mono a modal box also toggles the page, and must keep its edits.
		ReadWriteFlag = False

		' With byte 196 at 0, the mains branch is removed, but only when it sits at position 1
		' under either language's text. Removal uses the Chinese Name key, which is the same in
		' both languages.
		If IndataConfig(196) = 0 Then
			If Tree_Main.Nodes(0).Nodes(1).Text = "市电" Or Tree_Main.Nodes(0).Nodes(1).Text = "Mains" Then
				Tree_Main.Nodes(0).Nodes.Item("市电").Remove()
			End If
		End If
	End Sub

	Private Sub 另存为AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为AToolStripMenuItem.Click


		Dim filnam As String
		Dim F As Integer
		Dim myConfig As String
		Dim myVersion As String
		Dim myModuleName As String
		myModuleName = ModuleName

		' The page is toggled in the storing state before anything is written.
		ReadWriteFlag = False
		fr.Enabled = False
		fr.Enabled = True

		SaveFileDialog1.FileName = ""
		SaveFileDialog1.Filter = "Config Files (*.hgm)|*.hgm"

		If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

			filnam = SaveFileDialog1.FileName
			ToolStripTextBox4.Text = filnam
			F = FreeFile()

			' FileOpen in Output mode replaces any existing file. Write puts each string in
			' quotes, separated by commas.
			FileOpen(F, filnam, OpenMode.Output)
			myVersion = My.Application.Info.Version.ToString
			' The file layout is: version prefixed with V, then the module name, then every
			' IndataConfig value, then every IndataConfigSync value. Each byte is turned into a
			' string by the For Each variable, so a value of 12 is written as "12".
			Write(F, "V" + myVersion)

			Write(F, myModuleName)

			For Each myConfig In IndataConfig
				Write(F, myConfig)
			Next

			For Each myConfig In IndataConfigSync
				Write(F, myConfig)
			Next

			'End Of File
			FileClose(F)
		End If
	End Sub

	Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
		Dim F As Integer
		Dim filnam As String = ""
		Dim myConfig As String
		Dim myVersion As String
		Dim myModuleName As String
		myModuleName = ModuleName

		Try
			' A path of five characters or fewer is ignored. filnam then stays empty, FileOpen
			' throws, and the Catch block opens Save As instead. After New, for example, the box
			' is empty, so Save behaves like Save As.
			If Len(Trim(ToolStripTextBox4.Text)) > 5 Then
				filnam = Trim(ToolStripTextBox4.Text)

			End If

			F = FreeFile()

			FileOpen(F, filnam, OpenMode.Output)

			' The toggle comes after FileOpen, so it is skipped here when opening fails; Save As
			' does its own toggle.
			ReadWriteFlag = False
			fr.Enabled = False
			fr.Enabled = True

			myVersion = My.Application.Info.Version.ToString
			Write(F, "V" + myVersion)
			Write(F, myModuleName)

			For Each myConfig In IndataConfig
				Write(F, myConfig)
			Next

			For Each myConfig In IndataConfigSync
				Write(F, myConfig)
			Next

			'End Of File
			FileClose(F)

		Catch ex As Exception
			' FileClose releases whatever handle F refers to before the dialog takes over.
			FileClose(F)
			另存为AToolStripMenuItem_Click(sender, e)
		End Try
	End Sub

	''' <summary>
	''' Nothing is ever assigned to the return value, so callers get 0. Its only effect is on the
	''' tree.
	''' </summary>
	Public Function Mains_display() As Int64
	
		' Checks the nine bytes from 215 to 247, four apart. A value of 31 in any of them means
		' the mains branch should be shown. If none is 31, the tree is left as it is; nothing is
		' removed here.
		If IndataConfig(215) = 31 Or IndataConfig(219) = 31 Or IndataConfig(223) = 31 Or IndataConfig(227) = 31 Or IndataConfig(231) = 31 Or IndataConfig(235) = 31 Or IndataConfig(239) = 31 Or IndataConfig(243) = 31 Or IndataConfig(247) = 31 Then
			' Returns early if the branch is already at position 1, so calling this again does not
			' add duplicates.
			If Tree_Main.Nodes(0).Nodes(1).Text = "市电" Or Tree_Main.Nodes(0).Nodes(1).Text = "Mains" Then
				Exit Function
			End If
			' Both language branches insert the same Names at the same positions: the branch at 1
			' and its three children at 0 to 2. Only the displayed Text differs.
			If LanguageSoft = Language.China Then
				Tree_Main.Nodes(0).Nodes.Insert(1 _
												 , "市电" _
												 , "市电")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0 _
												 , "电压/频率" _
												 , "电压/频率")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1 _
												 , "电流/功率" _
												 , "电流/功率")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2 _
												 , "市电解裂" _
												 , "市电解裂")

			Else
				Tree_Main.Nodes(0).Nodes.Insert(1 _
												 , "市电" _
												 , "Mains")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0 _
												 , "电压/频率" _
												 , "Volt/Freq")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1 _
												 , "电流/功率" _
												 , "Current/Power")
				Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2 _
												 , "市电解裂" _
												 , "Mains decoupling")
			End If


		End If
	End Function

End Class
