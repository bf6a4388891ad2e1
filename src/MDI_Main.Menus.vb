' Main-window menu, toolbar and timer handlers. They load a saved configuration file into shared
' arrays, list the serial ports and pick one, raise command flags for reading or writing the
' module's configuration, poll the link on a timer that reschedules itself, and relabel the menus
' for the chosen language. Handlers pass results through shared fields such as ComPort, ModAddr,
' ComCmd, LanguageSoft and the IndataConfig arrays, not through return values. LoadData is the
' start-up path: it trims the tree, fills the address list and scans the ports. It then replays
' the language and logo menu clicks so their handlers set the checks, texts and stored flags.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.IO.Ports

Partial Public Class MDI_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印设置VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 连接EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 端口UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读取配置RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写入配置WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选项TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 模块MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文档CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 打开OToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 保存SToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 打印PToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 打印配置ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印记录ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Combo box holding the module address, filled with 1 to 254 by LoadData; its text feeds
    ''' ModAddr.
    ''' </summary>
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Combo box listing serial port names in the same order as the port menu's items; its text
    ''' becomes ComPort.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HGM6510ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM6520ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Logo显示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmrWork As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 语言ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 操作权限ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its Tag is set to 1 whenever a configuration write is requested from either the menu or the
    ''' toolbar.
    ''' </summary>
    Friend WithEvents ButCancelSet As System.Windows.Forms.Button
    Friend WithEvents HGM6560ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '打开配置文件
    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 打开OToolStripMenuItem.Click
        ' Handle from FreeFile; the Catch block closes it too, so a read or parse error still
        ' releases the file.
        Dim Filein As Integer
        Dim path As String
        Dim i As UShort
        Dim tmpst As String = ""
        Dim RVersion As Version

        Try
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Config Files (*.hgm)|*.hgm"
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                path = OpenFileDialog1.FileName
                Filein = FreeFile()
                FileOpen(Filein, path, OpenMode.Input)

                ' Input reads one delimited field of a sequential VB file, so each value in the
                ' file must be its own field.
                Input(Filein, tmpst)
                ' An optional leading version field is accepted: "V1.2" is parsed as Version 1.2,
                ' and the next field is read as the module name. A malformed version string throws
                ' and lands in the Catch.
                If Microsoft.VisualBasic.Left(tmpst, 1) = "V" Then
                    RVersion = New Version(Replace(tmpst, "V", ""))
                    Input(Filein, tmpst)
                End If

                ' Only these four module names are accepted; any other first field shows the error
                ' message and leaves the arrays untouched.
                If tmpst = "HGM6500" Or tmpst = "HGM6510" Or tmpst = "HGM6520" Or tmpst = "HGM6560" Then
                    ' Fields are read into the array in index order. At end of file the loop stops
                    ' early, and the remaining elements keep whatever values they already held.
                    For i = 0 To UBound(IndataConfig)
                        If EOF(Filein) Then Exit For
                        Input(Filein, IndataConfig(i))
                    Next
                    ' A file that ends after the first block skips the sync block entirely, so
                    ' that array keeps its previous contents.
                    If EOF(Filein) Then GoTo Loop_1

                    For i = 0 To UBound(IndataConfigSync)
                        If EOF(Filein) Then Exit For
                        Input(Filein, IndataConfigSync(i))
                    Next
Loop_1:

                    ToolStripTextBox4.Text = path

                    ' PerformClick runs the module-type item's Click handler as if the user chose
                    ' it. Two names share one item, and only those also call Mains_display.
                    If tmpst = "HGM6520" Then HGM6520ToolStripMenuItem.PerformClick()
                    If tmpst = "HGM6560" Then HGM6560ToolStripMenuItem.PerformClick()
                    If tmpst = "HGM6500" Or tmpst = "HGM6510" Then
                        HGM6510ToolStripMenuItem.PerformClick()
                        Mains_display()
                    End If
                    ' The name read from the file becomes ModuleName and the window caption.
                    ModuleName = tmpst
                    Me.Text = ModuleName
                Else
                    MsgBox(Info(info_Text.文件类型错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
                End If
                FileClose(Filein)
            End If
        Catch
            FileClose(Filein)
            MsgBox(Info(info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Try
        ' This follows the Try block, so fr.Enabled is toggled off and on, with ReadWriteFlag True
        ' only around the toggle, even when the dialog was cancelled or loading failed.
        ReadWriteFlag = True
        fr.Enabled = False
        fr.Enabled = True
        ReadWriteFlag = False
    End Sub

    ''' <summary>
    ''' Toolbar buttons forward to the menu handlers so both paths share one implementation.
    ''' </summary>
    Private Sub 新建NToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 新建NToolStripButton1.Click
        新建NToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 打开OToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 打开OToolStripButton1.Click
        打开OToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 保存SToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 保存SToolStripButton1.Click
        保存SToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Rebuilds the port menu and the port combo box from SerialPort.GetPortNames. It restores
    ''' ComPort if that port is still listed, otherwise selects the first one, and then opens it.
    ''' </summary>
    Public Sub ComCheck()
        Dim i As Byte
        ' Any failing statement is skipped and execution continues with the next one, so a scan
        ' error never reaches the caller.
        On Error Resume Next


        端口UToolStripMenuItem.DropDownItems.Clear()
        ToolStripSplitButton1.Items.Clear()
        ToolStripSplitButton1.Items.AddRange(SerialPort.GetPortNames)
        For i = 0 To SerialPort.GetPortNames.GetLongLength(0)
            端口UToolStripMenuItem.DropDownItems.Add(SerialPort.GetPortNames(i))
        Next
        If ToolStripSplitButton1.Items.Count > 0 Then
            ' With no saved port, the first port is selected in both the combo box and the menu.
            If ComPort = "" Then
                ToolStripSplitButton1.SelectedIndex = 0
                端口UToolStripMenuItem.DropDownItems(0).Select()
            Else
                ' Setting SelectedItem to a name not in the list leaves no selection, so index 0
                ' is used instead. Each selection change also raises SelectedIndexChanged, which
                ' stores ComPort and calls OpenCom as well.
                ToolStripSplitButton1.SelectedItem = ComPort
                If ToolStripSplitButton1.SelectedItem = Nothing Then
                    ToolStripSplitButton1.SelectedIndex = 0
                End If
            End If
            ' OpenCom is reached only when at least one port exists; with none, ComPort is left as
            ' it was.
            OpenCom()
        End If
    End Sub
    ''' <summary>
    ''' Finds the selected menu item and mirrors its index into the combo box, whose
    ''' SelectedIndexChanged handler then stores the port and opens it. This relies on both lists
    ''' being filled in the same order by ComCheck.
    ''' </summary>
    Private Sub 端口UToolStripMenuItem_DropDownItemClicked_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownItemClicked
        Dim i As Byte
        For i = 0 To 端口UToolStripMenuItem.DropDownItems.Count - 1
            If 端口UToolStripMenuItem.DropDownItems(i).Selected Then
                ToolStripSplitButton1.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub
    Private Sub 端口UToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles 端口UToolStripMenuItem.DropDownOpening
        ' The range check covers a combo box with no selection (-1) and lists of different
        ' lengths.
        If ToolStripSplitButton1.SelectedIndex >= 0 AndAlso ToolStripSplitButton1.SelectedIndex < 端口UToolStripMenuItem.DropDownItems.Count Then
            端口UToolStripMenuItem.DropDownItems(ToolStripSplitButton1.SelectedIndex).Select()
        End If
    End Sub


    Private Sub ToolStripSplitButton1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.SelectedIndexChanged
        ' Text of the combo box is the selected port name, e.g. "COM3".
        ComPort = ToolStripSplitButton1.Text
        OpenCom()
    End Sub

    Private Sub 读取配置RToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 读取配置RToolStripMenuItem.Click
        ' Only raises the read request flag; nothing is read in this handler.
        ComCmd.RConfig = True
    End Sub

    Private Sub 写入配置WToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 写入配置WToolStripMenuItem.Click
        ' The flags are set only when the user answers OK; Cancel leaves every flag unchanged.
        If MsgBox(Info(info_Text.确认将配置写入模块_非专业人员请勿操作), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Info(info_Text.警告)) = MsgBoxResult.Ok Then
            ComCmd.RModeConfig = True
            ComCmd.WConfig = True
            ' WriteConfig stops at once while the tag is not 1 (Cancel sets it to 0).
            ButCancelSet.Tag = 1
        End If
    End Sub

    Private Sub ToolStripTextBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox3.SelectedIndexChanged
        ModAddr = ToolStripTextBox3.Text
    End Sub

    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripTextBox3.TextChanged
        ' Clamps the address to 1..254. Non-numeric text gives Val 0, so "abc" becomes 1, "300"
        ' becomes 1 and "12" stays 12.
        ModAddr = IIf(Val(ToolStripTextBox3.Text) > 254 Or Val(ToolStripTextBox3.Text) < 1, 1, Val(ToolStripTextBox3.Text))
        ' Writes the clamped value back so the box shows the address actually used.
        If ToolStripTextBox3.Text <> Str(ModAddr) Then ToolStripTextBox3.Text = ModAddr
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ComCmd.RConfig = True
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' The dialog is modal, so IfWriteConfig is checked only after it closes. When it is set,
        ' the same flags and Tag as the write menu are raised.
        Dim dlg As New FrmWarning
        dlg.ShowDialog()
        If IfWriteConfig Then
            ComCmd.RModeConfig = True
            ComCmd.WConfig = True
            ButCancelSet.Tag = 1
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Rescans the ports, for example after a USB adapter is plugged in.
        Call ComCheck()
    End Sub

    Private Sub Logo显示ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Logo显示ToolStripMenuItem.Click
        ' Toggles the check, then drives the logo's visibility and the stored LogoDisplay from it;
        ' LoadData depends on this toggle.
        Logo显示ToolStripMenuItem.Checked = Not Logo显示ToolStripMenuItem.Checked
        PictureBox1.Visible = Logo显示ToolStripMenuItem.Checked
        LogoDisplay = Logo显示ToolStripMenuItem.Checked
    End Sub

    Private Sub TmrWork_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrWork.Tick
        ' The timer is stopped while it works so no tick can re-enter during the poll or the
        ' message box. It restarts at the end with the interval chosen on this tick.
        TmrWork.Stop()

        HGM6500_Main()
        ' On a link or data error, ticks slow to 500 ms. The Tag flips between 1 and 0 so the
        ' status icon alternates between two images on each tick, making it blink.
        If ComData_Err Or Com_Err Then
            RdConfigLink = 0
            TmrWork.Interval = 500
            ToolStripStatusLabel2.Text = Info(info_Text.未连接)
            If ToolStripStatusLabel2.Tag = 1 Then
                ToolStripStatusLabel2.Image = My.Resources.通讯连接
                ToolStripStatusLabel2.Tag = 0
            Else
                ToolStripStatusLabel2.Image = My.Resources.通讯故障
                ToolStripStatusLabel2.Tag = 1
            End If
            ToolStripStatusLabel6.Visible = False
        Else
            ' While connected, polling runs every 5 ms.
            TmrWork.Interval = 5
            ToolStripStatusLabel2.Text = Info(info_Text.已连接)
            ToolStripStatusLabel2.Image = My.Resources.通讯正常
            ' Bit 3 is tested first, then 2, then 1, so with bits 1 and 3 both set only the purple
            ' message shows.
            If BitState(3) Then
                ToolStripStatusLabel6.Visible = True
                ToolStripStatusLabel6.Text = Info(info_Text.跳闸报警)
                ToolStripStatusLabel6.ForeColor = Color.White
                ToolStripStatusLabel6.BackColor = Color.Purple
            ElseIf BitState(2) Then
                ToolStripStatusLabel6.Visible = True
                ToolStripStatusLabel6.Text = Info(info_Text.停机报警)
                ToolStripStatusLabel6.ForeColor = Color.White
                ToolStripStatusLabel6.BackColor = Color.Red
            ElseIf BitState(1) Then
                ToolStripStatusLabel6.Visible = True
                ToolStripStatusLabel6.Text = Info(info_Text.警告报警)
                ToolStripStatusLabel6.ForeColor = Color.Black
                ToolStripStatusLabel6.BackColor = Color.Yellow
            Else
                ToolStripStatusLabel6.Text = ""
                ToolStripStatusLabel6.Visible = False
            End If

            ' The read prompt appears on the first good tick only. FirstConnect is set whatever
            ' the answer, and OK also sets WorkNum to 5 along with the read flag.
            If FirstConnect = False Then
                If MsgBox(Info(info_Text.通讯已连接是否读取配置), MsgBoxStyle.Information + MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    ComCmd.RConfig = True
                    WorkNum = 5
                End If
                FirstConnect = True
            End If
        End If
        TmrWork.Start()
    End Sub

    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 中文ToolStripMenuItem.Click
        中文ToolStripMenuItem.Checked = True
        英文ToolStripMenuItem.Checked = False
        ' The checks are kept mutually exclusive, then LanguageSoft is stored before Linguister
        ' reads it.
        LanguageSoft = Language.China
        Linguister()
    End Sub

    Private Sub 英文ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 英文ToolStripMenuItem.Click
        英文ToolStripMenuItem.Checked = True
        中文ToolStripMenuItem.Checked = False
        LanguageSoft = Language.English
        Linguister()
    End Sub

    ''' <summary>
    ''' Sets menu, button and label texts from LanguageSoft; any value other than English gets the
    ''' Chinese texts. ItemName runs last in both cases.
    ''' </summary>
    Public Sub Linguister()
        If LanguageSoft = Language.English Then
            文件FToolStripMenuItem.Text = "File"
            新建NToolStripMenuItem.Text = "New"
            打开OToolStripMenuItem.Text = "Open"
            保存SToolStripMenuItem.Text = "Save"
            另存为AToolStripMenuItem.Text = "Save as"
            打印PToolStripMenuItem.Text = "Print"

            打印配置ToolStripMenuItem1.Text = "Print config"
            打印记录ToolStripMenuItem1.Text = "Print record"

            打印设置VToolStripMenuItem.Text = "Print setup"
            退出XToolStripMenuItem.Text = "Exit"
            连接EToolStripMenuItem.Text = "Connection"
            端口UToolStripMenuItem.Text = "COM"
            读取配置RToolStripMenuItem.Text = "Read config"
            写入配置WToolStripMenuItem.Text = "Write config"
            选项TToolStripMenuItem.Text = "Option"
            模块MToolStripMenuItem.Text = "Module"
            Logo显示ToolStripMenuItem.Text = "Logo Display"
            语言ToolStripMenuItem.Text = "Language"
            操作权限ToolStripMenuItem.Text = "Operate password"
            帮助HToolStripMenuItem.Text = "Help"
            文档CToolStripMenuItem.Text = "Document"
            关于AToolStripMenuItem.Text = "About"
            新建NToolStripButton1.ToolTipText = "New"
            打开OToolStripButton1.ToolTipText = "Open"
            保存SToolStripButton1.ToolTipText = "Save"
            打印PToolStripButton1.ToolTipText = "Print"
            ToolStripButton9.ToolTipText = "Read config"
            ToolStripButton8.ToolTipText = "Write config"

            ToolStripLabel3.Text = "Module Addr:"
            ToolStripLabel5.Text = "COM:"
            ToolStripButton7.Text = "Refurbish COM"
            ToolStripLabel4.Text = "Load file:"
            ToolStripStatusLabel1.Text = "COM State"
        Else
            文件FToolStripMenuItem.Text = "文件(&F)"
            新建NToolStripMenuItem.Text = "新建(&N)"
            打开OToolStripMenuItem.Text = "打开(&O)"
            保存SToolStripMenuItem.Text = "保存(&S)"
            另存为AToolStripMenuItem.Text = "另存为(&A)"
            打印PToolStripMenuItem.Text = "打印(&P)"

            打印配置ToolStripMenuItem1.Text = "打印配置"
            打印记录ToolStripMenuItem1.Text = "打印记录"

            打印设置VToolStripMenuItem.Text = "打印设置"
            退出XToolStripMenuItem.Text = "退出(&E)"
            连接EToolStripMenuItem.Text = "连接(&F)"
            端口UToolStripMenuItem.Text = "端口"
            读取配置RToolStripMenuItem.Text = "读取配置"
            写入配置WToolStripMenuItem.Text = "写入配置"
            选项TToolStripMenuItem.Text = "选项(&O)"
            模块MToolStripMenuItem.Text = "模块类型"
            Logo显示ToolStripMenuItem.Text = "Logo显示"
            语言ToolStripMenuItem.Text = "语言Language"
            操作权限ToolStripMenuItem.Text = "操作权限"
            帮助HToolStripMenuItem.Text = "帮助(&H)"
            文档CToolStripMenuItem.Text = "文档"
            关于AToolStripMenuItem.Text = "关于"
            新建NToolStripButton1.ToolTipText = "新建"
            打开OToolStripButton1.ToolTipText = "打开"
            保存SToolStripButton1.ToolTipText = "保存"
            打印PToolStripButton1.ToolTipText = "打印"
            ToolStripButton9.ToolTipText = "读取配置"
            ToolStripButton8.ToolTipText = "写入配置"

            ToolStripLabel3.Text = "模块地址:"
            ToolStripLabel5.Text = "端口:"
            ToolStripButton7.Text = "刷新端口"
            ToolStripLabel4.Text = "装载文件:"
            ToolStripStatusLabel1.Text = "通讯状态"
        End If
        ItemName()
    End Sub

    ''' <summary>
    ''' Start-up setup: removes seven tree nodes by key, fills addresses 1..254 and selects index 0,
    ''' which fires the address handlers so ModAddr becomes 1. It then scans and opens a port.
    ''' </summary>
    Public Sub LoadData()
        Remove_TreeNode("进气口温度")
        Remove_TreeNode("油压2")
        Remove_TreeNode("温度2")
        Remove_TreeNode("市电")
        Remove_TreeNode("保养复位")
        Remove_TreeNode("数据校准")
        Remove_TreeNode("系统")
        Dim i%
        For i = 1 To 254
            ToolStripTextBox3.Items.Add(i)
        Next
        ToolStripTextBox3.SelectedIndex = 0
        ComCheck()

        ' PerformClick runs the language handler, so the checks and texts follow the stored
        ' LanguageSoft.
        If LanguageSoft = Language.China Then
            中文ToolStripMenuItem.PerformClick()
        Else
            英文ToolStripMenuItem.PerformClick()
        End If
        ' The click flips the logo item from its current check state and writes that state back
        ' into LogoDisplay and the picture's visibility.
        If LogoDisplay = False Then
            Logo显示ToolStripMenuItem.PerformClick()
        End If

        ' Nodes.Item looks the node up by key; if no node has that key, no node is selected.
        Tree_Main.SelectedNode = Tree_Main.Nodes.Item("模块监控")
    End Sub

End Class
