''' <summary>
''' 电参数页 (&amp;H111000): RealTimeData 0-57 (ALC404_Monitor) 中发电、市电、电流、功率和直流的值, 由
''' TmrDisplay 刷新. 每行一个量, 列为 A/B/C 相 (线电压行为 AB/BC/CA) 和合计.
''' </summary>
Public Class Frm_Electric
    ' 每行的 RealTimeData 下标, 列 A, B, C, 合计; -1 为空格. 功率和直流功率是 32 位, 低字在前, 这里是低字的下标.
    Dim RowIdx(,) As Integer = { _
        {6, 7, 8, -1}, {3, 4, 5, -1}, {0, 1, 2, -1}, {9, -1, -1, -1}, _
        {16, 17, 18, -1}, {13, 14, 15, -1}, {10, 11, 12, -1}, {19, -1, -1, -1}, _
        {20, 21, 22, -1}, {24, 26, 28, 30}, {32, 34, 36, 38}, {40, 42, 44, 46}, {48, 49, 50, 51}, _
        {52, -1, -1, -1}, {53, -1, -1, -1}, {54, -1, -1, -1}, {55, -1, -1, -1}, {56, -1, -1, -1}}
    ' GetMonitorValue 的 Point (1 为 /10, 2 为 /100, 0 为整数) 和 Symbol (-1 有符号, 0 无符号); Point 为 -1 的行是 32 位 /10.
    Dim RowPoint() As Integer = {0, 0, 0, 1, 0, 0, 0, 1, 1, -1, -1, -1, 2, 1, 1, 2, 2, -1}
    ''' <summary>
    ''' RowPoint and RowSymbol have one entry per RowIdx row, so adding a row needs an entry in all
    ''' three and a name in each language.
    ''' </summary>
    Dim RowSymbol() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, 0, -1, -1, -1, -1, 0, 0, 0, -1, -1}
    ''' <summary>
    ''' LblValue cells stay Nothing where RowIdx holds -1, so every use checks RowIdx first.
    ''' </summary>
    Dim LblName(17) As Label
    Dim LblHead(3) As Label
    Dim LblValue(17, 3) As Label

    ''' <summary>
    ''' The timer is stopped so ticks no longer update the labels of a closed page.
    ''' </summary>
    Private Sub Frm_Electric_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TmrDisplay.Enabled = False
    End Sub

    Private Sub Frm_Electric_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim r, c As Integer
        ' Headers sit at x = 210, 310, 410 and 510. The value cells use the same x, so the columns
        ' line up.
        For c = 0 To 3
            LblHead(c) = NewLabel(210 + 100 * c, 24, Color.Black)
        Next
        For r = 0 To 17
            ' Rows are 26 pixels apart from y = 50, so the last row, 17, lands at y = 492.
            LblName(r) = NewLabel(10, 50 + 26 * r, Color.Black)
            ' Name labels are widened from NewLabel's 96 pixels to 200, so long names end before
            ' the first value column at x = 210.
            LblName(r).Size = New Size(200, 20)
            For c = 0 To 3
                If RowIdx(r, c) >= 0 Then
                    LblValue(r, c) = NewLabel(210 + 100 * c, 50 + 26 * r, Color.Green)
                End If
            Next
        Next
        ' Linguister runs after the labels exist, because it writes their Text.
        Linguister()
        TmrDisplay.Enabled = True
        TmrDisplay_Tick(Nothing, Nothing)
    End Sub

    Private Function NewLabel(ByVal x As Integer, ByVal y As Integer, ByVal fc As Color) As Label
        ' Assigning to the function name builds the return value. Adding it to
        ' GroupBox_Electric.Controls makes it display.
        NewLabel = New Label
        NewLabel.Font = New Font("Arial", 10.5!)
        NewLabel.ForeColor = fc
        NewLabel.Location = New Point(x, y)
        NewLabel.Size = New Size(96, 20)
        GroupBox_Electric.Controls.Add(NewLabel)
    End Function

    Private Sub Linguister()
        Dim names() As String
        If InitValue(1) = 0 Then
            GroupBox_Electric.Text = "电参数"
            names = New String() {"发电相电压 (V)", "发电线电压 AB/BC/CA (V)", "发电相位 (°)", "发电频率 (Hz)", _
                "市电相电压 (V)", "市电线电压 AB/BC/CA (V)", "市电相位 (°)", "市电频率 (Hz)", "电流 (A)", _
                "有功功率 (kW)", "无功功率 (kvar)", "视在功率 (kVA)", "功率因数", _
                "直流电压 (V)", "市电直流电压 (V)", "直流霍尔电流 (A)", "直流电流 (A)", "直流功率 (kW)"}
            LblHead(3).Text = "合计"
        ElseIf InitValue(1) = 2 Then
            GroupBox_Electric.Text = "電參數"
            names = New String() {"發電相電壓 (V)", "發電線電壓 AB/BC/CA (V)", "發電相位 (°)", "發電頻率 (Hz)", _
                "市電相電壓 (V)", "市電線電壓 AB/BC/CA (V)", "市電相位 (°)", "市電頻率 (Hz)", "電流 (A)", _
                "有功功率 (kW)", "無功功率 (kvar)", "視在功率 (kVA)", "功率因數", _
                "直流電壓 (V)", "市電直流電壓 (V)", "直流霍爾電流 (A)", "直流電流 (A)", "直流功率 (kW)"}
            LblHead(3).Text = "合計"
        Else
            GroupBox_Electric.Text = "Electrical Values"
            names = New String() {"Gen Phase Volt (V)", "Gen Line AB/BC/CA (V)", "Gen Phase Angle (°)", "Gen Frequency (Hz)", _
                "Mains Phase Volt (V)", "Mains Line AB/BC/CA (V)", "Mains Phase Angle (°)", "Mains Frequency (Hz)", "Current (A)", _
                "Active Power (kW)", "Reactive Power (kvar)", "Apparent Power (kVA)", "Power Factor", _
                "DC Voltage (V)", "Mains DC Voltage (V)", "DC Hall Current (A)", "DC Current (A)", "DC Power (kW)"}
            LblHead(3).Text = "Total"
        End If
        ' The phase headers are the same in every language.
        LblHead(0).Text = "A"
        LblHead(1).Text = "B"
        LblHead(2).Text = "C"
        ' Each names array must hold 18 entries, one per row.
        For r As Integer = 0 To 17
            LblName(r).Text = names(r)
        Next
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        Dim r, c As Integer
        For r = 0 To 17
            For c = 0 To 3
                If RowIdx(r, c) >= 0 Then
                    ' A communication error replaces every existing cell with dashes, and the
                    ' numbers return on the next tick after it clears.
                    If ComData_Err Or Com_Err Then
                        LblValue(r, c).Text = "- - -"
                    ElseIf RowPoint(r) = -1 Then
                        LblValue(r, c).Text = Value32(RowIdx(r, c))
                    Else
                        LblValue(r, c).Text = SharedFun.GetMonitorValue(RealTimeData(RowIdx(r, c)), RowPoint(r), RowSymbol(r))
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' 低字在 L, 高字在 L + 1 的有符号 32 位值, 一位小数: 低字 65526, 高字 65535 为 "-1.0".
    ''' </summary>
    Private Function Value32(ByVal L As Integer) As String
        ' CU16toInt32 takes the high word first, then the low word. For example, low 1000 and high
        ' 1 give 66536, shown as "6653.6".
        Dim v As String = SharedFun.CU16toInt32(RealTimeData(L + 1), RealTimeData(L))
        If IsNumeric(v) Then
            Return Format(CInt(v) / 10, "0.0")
        End If
        ' A non-numeric result is returned as it is instead of being divided.
        Return v
    End Function
End Class
