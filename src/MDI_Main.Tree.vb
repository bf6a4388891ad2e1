' Drives the main window's navigation tree: it relabels nodes for the selected language, toggles a
' hidden data-adjust node from a key sequence, and reshapes the configuration branch when the user
' picks a controller model. Nodes are looked up by fixed Chinese keys, and only their Text
' switches between languages, so key lookups behave the same in either language. Each model
' handler stores its choice in IndataConfig(196) as 0, 1 or 2, sets the window title and menu
' checks, and then calls HGMTypeChange. HGMTypeChange removes or re-inserts groups by position
' under the first root node, so the Mains group must be at index 1 whenever it is present.
Partial Public Class MDI_Main
    Inherits System.Windows.Forms.Form

    Public Sub ItemName()
        ' Some groups may have been removed by the model handlers, so a key lookup can return
        ' Nothing. Reading .Text on Nothing then raises an error, and Resume Next skips that line
        ' and keeps relabelling the remaining nodes.
        On Error Resume Next

        ' Only the Text of each node changes here and the keys stay the same. The non-English
        ' branch writes each key back as its own label, which restores the default labels after a
        ' switch from English.
        If LanguageSoft = Language.English Then

            Tree_Main.Nodes("模块配置").Text = "Edit Config"

            Tree_Main.Nodes("模块配置").Nodes("应用").Text = "Application"
            Tree_Main.Nodes("模块配置").Nodes("市电").Text = "Mains"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("电压/频率").Text = "Volt/Freq"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("电流/功率").Text = "Current/Power"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("市电解裂").Text = "Mains decoupling"

            Tree_Main.Nodes("模块配置").Nodes("发电").Text = "Gens"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("电压报警").Text = "Volt Alarm"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("频率报警").Text = "Freq Alarm"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("电流").Text = "Current"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("功率").Text = "Power"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Text = "Sync/Load control"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "Auto sync"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("同步检测").Text = "Check sync"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("负载分配").Text = "Load control"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("多机同步设置").Text = "Multi-set"

            Tree_Main.Nodes("模块配置").Nodes("发动机").Text = "Engine"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("起动机分离").Text = "Crank disconnect"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("转速设置").Text = "Speed Setting"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("起动电池").Text = "Plant Battery"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("保养控制").Text = "Maintenance alarm"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("进气口温度").Text = "Engine inlet"

            Tree_Main.Nodes("模块配置").Nodes("输入").Text = "Inputs"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Text = "Analogue inputs"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("油压1").Text = "Oil pressure 1"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("温度1").Text = "Temperature 1"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("液位").Text = "Level"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("油压2").Text = "Oil pressure 2"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("温度2").Text = "Temperature 2"

            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("开关量").Text = "Digital inputs"
            Tree_Main.Nodes("模块配置").Nodes("输出").Text = "Outputs"

            Tree_Main.Nodes("模块配置").Nodes("LEDS").Text = "LEDS"

            Tree_Main.Nodes("模块配置").Nodes("定时器").Text = "Timer"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("起动定时器").Text = "Start timer"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("装载/停机定时器").Text = "Load/Stop timer"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("其它定时器").Text = "Other timer"

            Tree_Main.Nodes("模块配置").Nodes("调度").Text = "Scheduler"
            Tree_Main.Nodes("模块配置").Nodes("其它").Text = "Other"
            Tree_Main.Nodes("模块配置").Nodes("系统").Text = "System"

            Tree_Main.Nodes("模块校准").Text = "Module adjust"
            Tree_Main.Nodes("模块校准").Nodes("日期/时间").Text = "Date/Time"
            Tree_Main.Nodes("模块校准").Nodes("累计运行").Text = "Accumulated run"
            Tree_Main.Nodes("模块校准").Nodes("保养复位").Text = "Maintenance reset"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Text = "Sync/Load"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("多机通讯").Text = "MultiSet"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("同步控制").Text = "Sync control"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("负载控制").Text = "Load control"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("负载大小").Text = "Load levels"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("GOV/AVR").Text = "GOV/AVR"
            Tree_Main.Nodes("模块校准").Nodes("数据校准").Text = "Data adjust"

            Tree_Main.Nodes("模块监控").Text = "Module monitoring"
            Tree_Main.Nodes("模块监控").Nodes("模拟显示").Text = "Analog display"
            Tree_Main.Nodes("模块监控").Nodes("状态显示").Text = "State display"
            Tree_Main.Nodes("模块监控").Nodes("发动机显示").Text = "Engine"
            Tree_Main.Nodes("模块监控").Nodes("电量显示").Text = "Electricity display"
            Tree_Main.Nodes("模块监控").Nodes("历史记录").Text = "History log"

        Else

            Tree_Main.Nodes("模块配置").Text = "模块配置"

            Tree_Main.Nodes("模块配置").Nodes("应用").Text = "应用"
            Tree_Main.Nodes("模块配置").Nodes("市电").Text = "市电"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("电压/频率").Text = "电压/频率"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("电流/功率").Text = "电流/功率"
            Tree_Main.Nodes("模块配置").Nodes("市电").Nodes("市电解裂").Text = "市电解裂"

            Tree_Main.Nodes("模块配置").Nodes("发电").Text = "发电"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("电压报警").Text = "电压报警"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("频率报警").Text = "频率报警"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("电流").Text = "电流"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("功率").Text = "功率"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Text = "同步/装载控制"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "自动同步"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("同步检测").Text = "同步检测"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("负载分配").Text = "负载分配"
            Tree_Main.Nodes("模块配置").Nodes("发电").Nodes("同步/装载控制").Nodes("多机同步设置").Text = "多机同步设置"

            Tree_Main.Nodes("模块配置").Nodes("发动机").Text = "发动机"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("起动机分离").Text = "起动机分离"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("转速设置").Text = "转速设置"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("起动电池").Text = "起动电池"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("保养控制").Text = "保养控制"
            Tree_Main.Nodes("模块配置").Nodes("发动机").Nodes("进气口温度").Text = "进气口温度"

            Tree_Main.Nodes("模块配置").Nodes("输入").Text = "输入"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Text = "模拟量"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("油压1").Text = "油压1"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("温度1").Text = "温度1"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("液位").Text = "液位"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("油压2").Text = "油压2"
            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("模拟量").Nodes("温度2").Text = "温度2"

            Tree_Main.Nodes("模块配置").Nodes("输入").Nodes("开关量").Text = "开关量"
            Tree_Main.Nodes("模块配置").Nodes("输出").Text = "输出"

            Tree_Main.Nodes("模块配置").Nodes("LEDS").Text = "LEDS"

            Tree_Main.Nodes("模块配置").Nodes("定时器").Text = "定时器"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("起动定时器").Text = "起动定时器"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("装载/停机定时器").Text = "装载/停机定时器"
            Tree_Main.Nodes("模块配置").Nodes("定时器").Nodes("其它定时器").Text = "其它定时器"

            Tree_Main.Nodes("模块配置").Nodes("调度").Text = "调度"
            Tree_Main.Nodes("模块配置").Nodes("其它").Text = "其它"
            Tree_Main.Nodes("模块配置").Nodes("系统").Text = "系统"

            Tree_Main.Nodes("模块校准").Text = "模块校准"
            Tree_Main.Nodes("模块校准").Nodes("日期/时间").Text = "日期/时间"
            Tree_Main.Nodes("模块校准").Nodes("累计运行").Text = "累计运行"
            Tree_Main.Nodes("模块校准").Nodes("保养复位").Text = "保养复位"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Text = "同步/装载"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("多机通讯").Text = "多机通讯"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("同步控制").Text = "同步控制"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("负载控制").Text = "负载控制"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("负载大小").Text = "负载大小"
            Tree_Main.Nodes("模块校准").Nodes("同步/装载").Nodes("GOV/AVR").Text = "GOV/AVR"
            Tree_Main.Nodes("模块校准").Nodes("数据校准").Text = "数据校准"

            Tree_Main.Nodes("模块监控").Text = "模块监控"
            Tree_Main.Nodes("模块监控").Nodes("模拟显示").Text = "模拟显示"
            Tree_Main.Nodes("模块监控").Nodes("状态显示").Text = "状态显示"
            Tree_Main.Nodes("模块监控").Nodes("发动机显示").Text = "发动机显示"
            Tree_Main.Nodes("模块监控").Nodes("电量显示").Text = "电量显示"
            Tree_Main.Nodes("模块监控").Nodes("历史记录").Text = "历史记录"

        End If
    End Sub


    ''' <summary>
    ''' Ctrl+J arrives as a line feed and Ctrl+Z as character 26. Pressing Ctrl+J and then Ctrl+Z
    ''' builds "JZ". Any other key clears the buffer, but repeated J or Z keys keep appending, so J,
    ''' J, Z gives "JJZ" and does not match.
    ''' </summary>
    Private Sub MDI_Main_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = vbLf Then
            KeyName = KeyName + "J"

        ElseIf e.KeyChar = ChrW(26) Then
            KeyName = KeyName + "Z"

        Else
            KeyName = ""
        End If

        ' Find with searchAllChildren True looks through the whole tree, so the data-adjust node
        ' is found wherever it sits. If it exists, the sequence hides it; if not, the sequence
        ' adds it back under the calibration root with a label in the current language.
        If KeyName = "JZ" Then
            If Not Tree_Main.Nodes.Find("数据校准", True).Length = 0 Then
                Remove_TreeNode("数据校准")
                ' Selection is moved off the node that was just removed and onto the monitoring
                ' root.
                Me.Tree_Main.SelectedNode = Tree_Main.Nodes("模块监控")
            Else
                If LanguageSoft = Language.China Then
                    Common.Add_TreeNode("模块校准", "数据校准", "数据校准")
                Else
                    Common.Add_TreeNode("模块校准", "数据校准", "Data adjust")
                End If
                Me.Tree_Main.SelectedNode = Tree_Main.Nodes("模块校准").Nodes("数据校准")
            End If
            ' The buffer is cleared after a match so that the next toggle needs the full two-key
            ' sequence again.
            KeyName = ""
        End If
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub 关于AToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 关于AToolStripMenuItem.Click
        ' The message shows the product name, a carriage return, and then "V" followed by the
        ' version. The title comes from Common.Info.
        MsgBox(Application.ProductName + vbCr + "V" + Application.ProductVersion, vbInformation, Common.Info(Initial_Value.info_Text.关于))
    End Sub

    Private Sub MDI_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The configuration is saved before Dispose, while the form and its controls still exist.
        SaveConfig()
        Me.Dispose()
    End Sub

    Private Sub 操作权限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作权限ToolStripMenuItem.Click
        ' OperatePower is read after the password dialog closes. The settings dialog opens only
        ' when the dialog was not cancelled and OperatePower is above zero.
        If InPW.ShowDialog() = DialogResult.Cancel Then Exit Sub
        If OperatePower <= 0 Then Exit Sub
        OperateSet.ShowDialog()
    End Sub

    Private Sub ButCancelSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancelSet.Click
        ButCancelSet.Tag = 0
    End Sub

    Public Function Module_6510() As Long

    End Function


    Private Sub HGM6510ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HGM6510ToolStripMenuItem.Click
        ' Model code 0 is stored in IndataConfig(196), which HGMTypeChange reads later to decide
        ' the tree layout.
        IndataConfig(196) = 0
        ModuleName = "HGM6510"
        Me.Text = ModuleName
        Me.HGM6510ToolStripMenuItem.Checked = True
        Me.HGM6520ToolStripMenuItem.Checked = False
        Me.HGM6560ToolStripMenuItem.Checked = False

        ' The nine slots from 215 to 247, every fourth one, are tested for the value 31. If any of
        ' them holds 31, the Mains group is left in place. Otherwise it is removed.
        If IndataConfig(215) = 31 Or IndataConfig(219) = 31 Or _
               IndataConfig(223) = 31 Or IndataConfig(227) = 31 Or IndataConfig(231) = 31 Or _
                IndataConfig(235) = 31 Or IndataConfig(239) = 31 Or IndataConfig(243) = 31 Or IndataConfig(247) = 31 Then

        Else
            ' The check uses the visible Text in either language at index 1, but the removal uses
            ' the key, so it works no matter which language is active.
            If Tree_Main.Nodes(0).Nodes(1).Text = "市电" Or Tree_Main.Nodes(0).Nodes(1).Text = "Mains" Then
                Tree_Main.Nodes(0).Nodes("市电").Remove()
            End If
        End If

        ' These panels and check boxes are hidden for model 0. The model 1 path shows them again.
        Frm_Timer_LoadStop.Panel2.Visible = False
        Frm_Timer_Start.Panel2.Visible = False
        Frm_Application.CheckBox5.Visible = False
        Frm_Application.CheckBox7.Visible = False
        ' HGMTypeChange runs after the Mains decision so that its index checks see the final
        ' position of Mains.
        HGMTypeChange()
    End Sub
    Private Function HGM6520_select() As Long
        ' Model code 1 is stored. The Mains group is then guaranteed at index 1, which
        ' HGMTypeChange depends on when it looks for the engine group at index 3.
        IndataConfig(196) = 1
        ModuleName = "HGM6520"
        Me.Text = ModuleName
        Me.HGM6510ToolStripMenuItem.Checked = False
        Me.HGM6520ToolStripMenuItem.Checked = True
        Me.HGM6560ToolStripMenuItem.Checked = False
        Frm_Timer_LoadStop.Panel2.Visible = True
        Frm_Timer_Start.Panel2.Visible = True
        Frm_Application.CheckBox5.Visible = True
        Frm_Application.CheckBox7.Visible = True

        ' Mains is detected by its visible text at index 1 in either language. When it is absent,
        ' it is inserted at index 1 with its three children in order.
        If Tree_Main.Nodes(0).Nodes(1).Text = "市电" Or Tree_Main.Nodes(0).Nodes(1).Text = "Mains" Then
        Else
            If LanguageSoft = Language.China Then
                ' Insert(index, key, text) keeps the Chinese key in both branches. Only the label
                ' differs, so ItemName and the key lookups still find the node.
                Tree_Main.Nodes(0).Nodes.Insert(1, "市电", "市电")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0, "电压/频率", "电压/频率")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1, "电流/功率", "电流/功率")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2, "市电解裂", "市电解裂")

            Else
                Tree_Main.Nodes(0).Nodes.Insert(1, "市电", "Mains")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0, "电压/频率", "Volt/Freq")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1, "电流/功率", "Current/Power")
                Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2, "市电解裂", "Mains decoupling")
            End If
        End If
    End Function
    Private Sub HGM6520ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HGM6520ToolStripMenuItem.Click
        ' The selection has to complete before HGMTypeChange, because the engine check for model 1
        ' assumes Mains already sits at index 1.
        HGM6520_select()
        HGMTypeChange()
    End Sub

    Private Sub HGM6560ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HGM6560ToolStripMenuItem.Click
        ' Model code 2 is stored. This handler leaves the panels and the Mains group as they are,
        ' because HGMTypeChange inserts Mains itself for this model.
        IndataConfig(196) = 2
        ModuleName = "HGM6560"
        Me.Text = ModuleName
        Me.HGM6510ToolStripMenuItem.Checked = False
        Me.HGM6520ToolStripMenuItem.Checked = False
        Me.HGM6560ToolStripMenuItem.Checked = True
        HGMTypeChange()
    End Sub

    Private Sub HGMTypeChange()
        ' Model 2 drops the generator alarm, current and power pages and the whole engine group.
        ' It relabels the auto-sync node, appends the System group, and makes sure Mains is
        ' present.
        If IndataConfig(196) = 2 Then
            Remove_TreeNode("电压报警")
            Remove_TreeNode("频率报警")
            Remove_TreeNode("电流")
            Remove_TreeNode("功率")
            Remove_TreeNode("发动机")
            If LanguageSoft = Language.China Then
                Tree_Main.Nodes(0).Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "额定值"
                ' System is appended only when the last child of the first root is not already
                ' keyed "系统", so repeated calls do not add duplicates.
                If Not "系统" = Tree_Main.Nodes(0).Nodes(Tree_Main.Nodes(0).Nodes.Count - 1).Name Then
                    Tree_Main.Nodes(0).Nodes.Insert(Tree_Main.Nodes(0).Nodes.Count, "系统", "系统")
                End If
                ' The test compares the Text at index 1 with the label for the current language. A
                ' Mains node labelled in the other language would fail this test and be inserted
                ' again.
                If Not Tree_Main.Nodes(0).Nodes(1).Text = "市电" Then
                    Tree_Main.Nodes(0).Nodes.Insert(1, "市电", "市电")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0, "电压/频率", "电压/频率")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1, "电流/功率", "电流/功率")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2, "市电解裂", "市电解裂")
                End If
            Else
                Tree_Main.Nodes(0).Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "Nominal"
                If Not "系统" = Tree_Main.Nodes(0).Nodes(Tree_Main.Nodes(0).Nodes.Count - 1).Name Then
                    Tree_Main.Nodes(0).Nodes.Insert(Tree_Main.Nodes(0).Nodes.Count, "系统", "System")
                End If
                If Not Tree_Main.Nodes(0).Nodes(1).Text = "Mains" Then
                    Tree_Main.Nodes(0).Nodes.Insert(1, "市电", "Mains")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(0, "电压/频率", "Volt/Freq")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(1, "电流/功率", "Current/Power")
                    Tree_Main.Nodes(0).Nodes(1).Nodes.Insert(2, "市电解裂", "Mains decoupling")
                End If
            End If
        Else
            ' For models 0 and 1 the System group is removed and any pages that model 2 took away
            ' are rebuilt.
            Remove_TreeNode("系统")
            Dim engineAdded As Boolean = False
            If LanguageSoft = Language.China Then
                ' If the sync/load group is the first child of the generator group, the four
                ' alarm, current and power pages are missing. They are re-inserted at indexes 0 to
                ' 3 ahead of it.
                If "同步/装载控制" = Tree_Main.Nodes(0).Nodes("发电").Nodes(0).Name Then
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(0, "电压报警", "电压报警")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(1, "频率报警", "频率报警")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(2, "电流", "电流")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(3, "功率", "功率")
                End If

                ' For model 0, Mains may or may not be present. The engine group is placed right
                ' after the generator group: at index 2 when index 1 is not Mains (Application,
                ' Gens, Engine), and at index 3 when it is (Application, Mains, Gens, Engine).
                If IndataConfig(196) = 0 Then
                    Dim nodes() As TreeNode

                    ' Find with searchAllChildren False searches only the direct children of the
                    ' configuration root.
                    nodes = Tree_Main.Nodes(0).Nodes.Find("发动机", False)
                    If nodes.Length = 0 Then
                        If "市电" <> Tree_Main.Nodes(0).Nodes(1).Name Then
                            Tree_Main.Nodes(0).Nodes.Insert(2, "发动机", "发动机")
                        Else
                            Tree_Main.Nodes(0).Nodes.Insert(3, "发动机", "发动机")
                        End If
                        engineAdded = True
                    End If

                Else
                    ' For model 1, Mains is expected at index 1, so the engine group belongs at
                    ' index 3. It is inserted there if that slot holds a different key.
                    If "发动机" <> Tree_Main.Nodes(0).Nodes(3).Name Then
                        Tree_Main.Nodes(0).Nodes.Insert(3, "发动机", "发动机")
                        engineAdded = True
                    End If
                End If
                ' Children are added only to a newly created engine group, so an existing group
                ' does not get duplicate pages. Four child pages are inserted.
                If engineAdded Then
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(0, "起动机分离", "起动机分离")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(1, "转速设置", "转速设置")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(2, "起动电池", "起动电池")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(3, "保养控制", "保养控制")
                End If
            Else
                If "同步/装载控制" = Tree_Main.Nodes(0).Nodes("发电").Nodes(0).Name Then
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(0, "电压报警", "Volt Alarm")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(1, "频率报警", "Freq Alarm")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(2, "电流", "Current")
                    Tree_Main.Nodes(0).Nodes("发电").Nodes.Insert(3, "功率", "Power")
                End If
                If IndataConfig(196) = 0 Then
                    Dim nodes() As TreeNode
                    nodes = Tree_Main.Nodes(0).Nodes.Find("发动机", False)
                    If nodes.Length = 0 Then
                        If "市电" <> Tree_Main.Nodes(0).Nodes(1).Name Then
                            Tree_Main.Nodes(0).Nodes.Insert(2, "发动机", "Engine")
                        Else
                            Tree_Main.Nodes(0).Nodes.Insert(3, "发动机", "Engine")
                        End If
                        engineAdded = True
                    End If
                Else
                    If "发动机" <> Tree_Main.Nodes(0).Nodes(3).Name Then
                        Tree_Main.Nodes(0).Nodes.Insert(3, "发动机", "Engine")
                        engineAdded = True
                    End If
                End If
                If engineAdded Then
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(0, "起动机分离", "Crank disconnect")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(1, "转速设置", "Speed Setting")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(2, "起动电池", "Plant Battery")
                    Tree_Main.Nodes(0).Nodes("发动机").Nodes.Insert(3, "保养控制", "Maintenance alarm")
                End If
            End If
            ' The auto-sync label is restored here, undoing the rename that model 2 applies.
            If LanguageSoft = Language.China Then
                Tree_Main.Nodes(0).Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "自动同步"
            Else
                Tree_Main.Nodes(0).Nodes("发电").Nodes("同步/装载控制").Nodes("自动同步").Text = "Auto sync"
            End If
        End If

    End Sub

End Class
