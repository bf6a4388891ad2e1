''' <summary>
''' Shows an event log, read from the shared two-dimensional array EventLog, in a grid with columns
''' for number, event, date and time. The read and clear buttons do not touch the log directly; they
''' only set the ReadEventLog or ClrEventLog flags on ComCmd. Timer1 copies whatever EventLog holds
''' into the grid on a single tick.
''' </summary>
Public Class Frm历史记录

    Private Sub Frm历史记录_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.Load
        Linguister()
        LoadData()

    End Sub

    Private Sub LoadData()
        If LanguageSoft = Language.China Then Exit Sub
    End Sub


    Private Sub Linguister()
        ' Captions are replaced only for Chinese, and Fun01_Name_init runs whatever the language.
        If LanguageSoft = Language.China Then
            '窗体
            ReadEvent_Command.Text = "读取历史记录"
            ClearLog_Command.Text = "清除历史纪录"
            PrintEvent_Command.Text = "打印历史记录"
            DataGridView1.Columns(0).HeaderText = "序号"
            DataGridView1.Columns(1).HeaderText = "事件"
            DataGridView1.Columns(2).HeaderText = "日期"
            DataGridView1.Columns(3).HeaderText = "时间"
        End If

        Call Fun01_Name_init()
    End Sub


    Private Sub ReadEvent_Command_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReadEvent_Command.Click
        ComCmd.ReadEventLog = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' If EventLog is Nothing, the grid is left as it is; if its first cell is Nothing, the log
        ' counts as empty and the grid shrinks to one row.
        If EventLog Is Nothing Then
        ElseIf EventLog(0, 0) Is Nothing Then
            DataGridView1.RowCount = 1
        Else
            ' The grid gets one more row than there are entries, e.g. 3 entries give RowCount 4,
            ' with rows 0–2 numbered 1–3.
            DataGridView1.RowCount = EventLog.GetLength(0) + 1
            Dim j As Integer
            For j = 0 To EventLog.GetLength(0) - 1
                DataGridView1.Item(0, j).Value = j + 1
                DataGridView1.Item(1, j).Value = EventLog(j, 0)
                DataGridView1.Item(2, j).Value = EventLog(j, 1)
                DataGridView1.Item(3, j).Value = EventLog(j, 2)
            Next j
            DataGridView1.Refresh()
        End If
        ' The timer switches itself off after any tick, so it must be re-enabled for another
        ' refresh.
        Timer1.Enabled = False
    End Sub

    Private Sub ClearLog_Command_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearLog_Command.Click
        ' The clear flag is set only when the user confirms with OK.
        If MsgBox(Info(info_Text.清除历史记录提示), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, Info(info_Text.警告)) = MsgBoxResult.Ok Then ComCmd.ClrEventLog = True

    End Sub


    Private Sub PrintEvent_Command_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintEvent_Command.Click

    End Sub


End Class
