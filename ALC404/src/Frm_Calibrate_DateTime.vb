''' <summary>
''' 时间校准页 (&amp;H120000): 控制器时钟 (RealTimeData 119-125: 年 (两位), 月, 日, 星期, 时, 分, 秒) 与电脑时间
''' 并列显示. 按钮把电脑时间放入 JZDataBuf, 各自的寄存器 (1280 + 下标) 放入 JZAddrBuf, 由状态 9 逐个地址写入.
''' </summary>
Public Class Frm_Calibrate_DateTime

    ''' <summary>
    ''' 状态 9 在 JZAddrBuf 只有一个元素时按 WriteJZData 连续写入, 校准页依赖这一点, 所以关闭时恢复成一个元素.
    ''' WriteJZData 是年的寄存器, 时钟寄存器又是连续的, 所以尚未写出的时间照样写到同一组地址.
    ''' </summary>
    Private Sub Frm_Calibrate_DateTime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TmrDisplay.Enabled = False
        ' ReDim without Preserve drops all seven clock addresses and leaves a single element of 0.
        ReDim JZAddrBuf(0)
    End Sub

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        TmrDisplay.Enabled = True
        ' The direct tick call fills both clocks when the page opens instead of after the first
        ' interval.
        TmrDisplay_Tick(Nothing, Nothing)
    End Sub

    Private Sub Linguister()
        If InitValue(1) = 0 Then
            GroupBox_Controller.Text = "控制器时间"
            GroupBox_PC.Text = "电脑时间"
            Label_name_ContrDate.Text = "日期"
            Label_name_ContrWeek.Text = "星期"
            Label_name_ContrTime.Text = "时间"
            Button_SetTime.Text = "用电脑时间校准"
        ElseIf InitValue(1) = 2 Then
            GroupBox_Controller.Text = "控制器時間"
            GroupBox_PC.Text = "電腦時間"
            Label_name_ContrDate.Text = "日期"
            Label_name_ContrWeek.Text = "星期"
            Label_name_ContrTime.Text = "時間"
            Button_SetTime.Text = "用電腦時間校準"
        Else
            GroupBox_Controller.Text = "Controller Time"
            GroupBox_PC.Text = "PC Time"
            Label_name_ContrDate.Text = "Date"
            Label_name_ContrWeek.Text = "Week"
            Label_name_ContrTime.Text = "Time"
            Button_SetTime.Text = "Set To PC Time"
        End If
        ' The PC column copies the controller captions, so both columns always show the same
        ' translation.
        Label_name_PCDate.Text = Label_name_ContrDate.Text
        Label_name_PCWeek.Text = Label_name_ContrWeek.Text
        Label_name_PCTime.Text = Label_name_ContrTime.Text
    End Sub

    ''' <summary>
    ''' 0 为星期日, 与 ParaSet.Week_C 和 DayOfWeek 相同.
    ''' </summary>
    Private Function WeekName(ByVal w As Integer) As String
        ' A weekday above 6 from the controller is shown as its number instead of being looked up
        ' in the name arrays.
        If w > 6 Then
            Return CStr(w)
        ElseIf InitValue(1) = 1 Then
            Return ParaSet.Week_E(w)
        Else
            Return ParaSet.Week_C(w)
        End If
    End Function

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' Reading Now once keeps the PC date, weekday and time from the same instant, so they
        ' cannot straddle midnight between calls.
        Dim t As Date = Now
        Label_value_PCDate.Text = Format(t, "yyyy-MM-dd")
        ' DayOfWeek converts to 0-6 with Sunday as 0, which is the index WeekName expects.
        Label_value_PCWeek.Text = WeekName(t.DayOfWeek)
        Label_value_PCTime.Text = Format(t, "HH:mm:ss")
        If ComData_Err Or Com_Err Then
            Label_value_ContrDate.Text = "- - -"
            Label_value_ContrWeek.Text = "- - -"
            Label_value_ContrTime.Text = "- - -"
            Button_SetTime.Enabled = False
        Else
            ' 年只存两位, 与事件记录一样前面加 "20".
            Label_value_ContrDate.Text = "20" & Format(RealTimeData(ALC404_Monitor.year), "00") & "-" & Format(RealTimeData(ALC404_Monitor.month), "00") & "-" & Format(RealTimeData(ALC404_Monitor.day), "00")
            ' Format "00" pads single digits, so a month of 7 shows as "07".
            Label_value_ContrWeek.Text = WeekName(RealTimeData(ALC404_Monitor.week))
            Label_value_ContrTime.Text = Format(RealTimeData(ALC404_Monitor.hour), "00") & ":" & Format(RealTimeData(ALC404_Monitor.minute), "00") & ":" & Format(RealTimeData(ALC404_Monitor.second), "00")
            Button_SetTime.Enabled = True
        End If
    End Sub

    Private Sub Button_SetTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetTime.Click
        ' 与校准页相同: 前一次写入尚未完成时不接受.
        If ComCmd.WriteJZData <> 0 Then
            Exit Sub
        End If
        Dim t As Date = Now
        ' The order here is year, month, day, weekday, hour, minute, second, which matches the
        ' order of RealTimeData 119-125. Year Mod 100 keeps only the two digits the controller
        ' stores.
        JZDataBuf = New UInt16() {t.Year Mod 100, t.Month, t.Day, t.DayOfWeek, t.Hour, t.Minute, t.Second}
        ReDim JZAddrBuf(6)
        For i As Integer = 0 To 6
            ' The addresses are consecutive. With the year at index 119 they run from 1399 to
            ' 1405, one for each value in JZDataBuf.
            JZAddrBuf(i) = 1280 + ALC404_Monitor.year + i
        Next
        ' A nonzero WriteJZData also blocks new clicks through the check above, for as long as it
        ' stays nonzero.
        ComCmd.WriteJZData = 1280 + ALC404_Monitor.year
        WorkNum = 8
    End Sub
End Class
