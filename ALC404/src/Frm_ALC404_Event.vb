''' <summary>
''' 事件记录页 (&amp;H112000). 读取: ComCmd.ReadEventLog 与 WorkNum = 6, 状态 7 的 ReadEventlog 填好
''' EventLog 后调用 ReadLog. 清除: 确认后 ComCmd.ClrEventLog 与 WorkNum = 7, 状态 8 清零指针并清空
''' DataGridView1. 状态机用的是默认实例.
''' </summary>
Public Class Frm_ALC404_Event

    Private Sub Frm_ALC404_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TmrDisplay.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enabling the timer here means a reopened page resumes refreshing the button state.
    ''' Calling the tick directly sets that state at once instead of after the first interval.
    ''' </summary>
    Private Sub Frm_ALC404_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        TmrDisplay.Enabled = True
        TmrDisplay_Tick(Nothing, Nothing)
    End Sub

    Private Sub Linguister()
        ' InitValue(1) selects the label set. 0 gives simplified Chinese, 2 traditional Chinese,
        ' and any other value English.
        If InitValue(1) = 0 Then
            Button_Read.Text = "读取记录"
            Button_Clear.Text = "清除记录"
            Column_Kind.HeaderText = "事件类型"
            Column_Event.HeaderText = "事件"
            Column_Date.HeaderText = "日期"
            Column_Time.HeaderText = "时间"
        ElseIf InitValue(1) = 2 Then
            Button_Read.Text = "讀取記錄"
            Button_Clear.Text = "清除記錄"
            Column_Kind.HeaderText = "事件類型"
            Column_Event.HeaderText = "事件"
            Column_Date.HeaderText = "日期"
            Column_Time.HeaderText = "時間"
        Else
            Button_Read.Text = "Read Log"
            Button_Clear.Text = "Clear Log"
            Column_Kind.HeaderText = "Type"
            Column_Event.HeaderText = "Event"
            Column_Date.HeaderText = "Date"
            Column_Time.HeaderText = "Time"
        End If
        ' SPN is the same in every language, so it is set once after the branch.
        Column_SPN.HeaderText = "SPN"
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' 通讯故障时不能读或清除.
        Button_Read.Enabled = Not (ComData_Err Or Com_Err)
        Button_Clear.Enabled = Not (ComData_Err Or Com_Err)
    End Sub

    Private Sub Button_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read.Click
        ' 空记录时 ReadEventlog 不调用 ReadLog, 所以先清空表格.
        DataGridView1.Rows.Clear()
        ComCmd.ReadEventLog = True
        WorkNum = 6
    End Sub

    Private Sub Button_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear.Click
        ' Only a Yes answer raises the clear command. No leaves the flags, WorkNum and the grid
        ' untouched.
        If MsgBox(Info(info_Text.清除历史记录提示), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(info_Text.警告)) = MsgBoxResult.Yes Then
            ComCmd.ClrEventLog = True
            WorkNum = 7
        End If
    End Sub

    ''' <summary>
    ''' EventLog 的各行填入表格, 到第一个没有事件名的行为止 (未知记录后的行为 Nothing). 空记录是
    ''' EventLog(0, 0), 没有五列.
    ''' </summary>
    Public Sub ReadLog()
        ' Clearing first means repeated calls replace the rows instead of appending a second copy.
        DataGridView1.Rows.Clear()
        ' For the empty log EventLog(0, 0), the upper bound of dimension 1 is 0, so the method
        ' returns with the grid already empty.
        If EventLog.GetUpperBound(1) < 4 Then
            Exit Sub
        End If
        For i As Integer = 0 To EventLog.GetUpperBound(0)
            If EventLog(i, 1) Is Nothing Then
                Exit For
            End If
            ' Rows.Add fills cells in the grid's column order, so EventLog columns 0-4 must stay
            ' in the same order as the grid's columns.
            DataGridView1.Rows.Add(EventLog(i, 0), EventLog(i, 1), EventLog(i, 2), EventLog(i, 3), EventLog(i, 4))
        Next
    End Sub
End Class
