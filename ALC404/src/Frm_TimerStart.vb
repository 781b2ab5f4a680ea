''' <summary>
''' 定时开机 (ALC404_Config_Scheduled offsets 0-53, IndataConfig 352-405). Encodings (the firmware
''' does not say; taken from the enum names):
''' 352 短信模块使能 0/1; 353 调度运行选择 = index of Timer_Mode_Select (0 daily, 1 weekly,
''' 2 monthly, 3 custom week); 354 调度运行日 = index of Week (0 Sunday … 6 Saturday), used when
''' weekly; 355 按月调度运行日 = day of the month 1-31, used when monthly;
''' 356 调度运行开始时间 = minutes after midnight 0-1439, shown hh:mm (1080 = 18:00);
''' 357 调度运行时间 = run time in minutes 0-1440 (24 h), shown as DisTime;
''' 358 + 3n, 359 + 3n, 360 + 3n (n = 0-15) = custom slot n+1: day (Week index), start time and run
''' time, encoded as 354, 356 and 357.
''' </summary>
Public Class Frm_TimerStart
    ''' <summary>
    ''' Each array has 16 elements, indexes 0 to 15, one per custom slot. Load builds them, and each
    ''' NumericUpDown stores its own index in Tag so the shared handler can find its row.
    ''' </summary>
    Private ComboBox_customDay(15) As ComboBox
    Private NumericUpDown_customStart(15) As NumericUpDown
    Private Label_value_customStart(15) As Label
    Private NumericUpDown_customRun(15) As NumericUpDown
    Private Label_value_customRun(15) As Label

    ''' <summary>
    ''' Runs on every change of Enabled, on and off alike. Flag 1 loads the controls from
    ''' IndataConfig and flag 2 stores them back. It then resets the flag to 0, so later Enabled
    ''' changes do nothing until something sets the flag again.
    ''' </summary>
    Private Sub Frm_TimerStart_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag = 1) Then
            ReadValue()
        ElseIf (ReadWriteFlag = 2) Then
            WriteValue()
        End If
        ReadWriteFlag = 0
    End Sub
    Private Sub Frm_TimerStart_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form always writes the controls back into IndataConfig, whatever
        ' ReadWriteFlag holds.
        WriteValue()
    End Sub
    Private Sub Frm_TimerStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' The 16 custom slots are one row each: index, day, start time, run time.
        For i = 0 To 15
            ' Rows are 24 pixels apart starting at 24, so slot 16 (i = 15) sits at y = 24 + 360 =
            ' 384.
            Dim y As Integer = 24 + i * 24
            Dim lb As New Label With {.Text = CStr(i + 1), .Location = New Point(15, y + 3), .Size = New Size(25, 16)}
            ComboBox_customDay(i) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(45, y), .Size = New Size(90, 20)}
            ' Maximum 1439 matches the start-time range and 1440 on the run box matches the
            ' run-time range. Minimum stays at its default of 0.
            NumericUpDown_customStart(i) = New NumericUpDown With {.Maximum = 1439, .Location = New Point(140, y), .Size = New Size(60, 21), .Tag = i}
            Label_value_customStart(i) = New Label With {.ForeColor = Color.Sienna, .Location = New Point(205, y + 3), .Size = New Size(45, 16)}
            NumericUpDown_customRun(i) = New NumericUpDown With {.Maximum = 1440, .Location = New Point(255, y), .Size = New Size(60, 21), .Tag = i}
            Label_value_customRun(i) = New Label With {.ForeColor = Color.Sienna, .Location = New Point(320, y + 3), .Size = New Size(100, 16)}
            Panel_custom.Controls.AddRange(New Control() {lb, ComboBox_customDay(i), NumericUpDown_customStart(i), Label_value_customStart(i), _
                                                          NumericUpDown_customRun(i), Label_value_customRun(i)})
            AddHandler NumericUpDown_customStart(i).ValueChanged, AddressOf CustomNumeric_ValueChanged
            AddHandler NumericUpDown_customRun(i).ValueChanged, AddressOf CustomNumeric_ValueChanged
            ' InitValue(1) 0 or 2 takes the Chinese day names and any other value the English
            ' ones, the same test Linguister uses.
            If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
                ComboBox_customDay(i).Items.AddRange(Week_C)
            Else
                ComboBox_customDay(i).Items.AddRange(Week_E)
            End If
        Next
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            ComboBox_mode.Items.AddRange(Timer_Mode_Select_C)
            ComboBox_week.Items.AddRange(Week_C)
        Else
            ComboBox_mode.Items.AddRange(Timer_Mode_Select_E)
            ComboBox_week.Items.AddRange(Week_E)
        End If
        Linguister()
        ' ReadValue must come after the combo boxes are filled, because setting SelectedIndex past
        ' the item count throws.
        ReadValue()
    End Sub

    Private Sub Linguister()
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            GroupBox_schedule.Text = "调度运行"
            CheckBox_SMS.Text = "短信模块使能"
            Label_name_mode.Text = "调度运行选择"
            Label_name_week.Text = "调度运行日"
            Label_name_monthDay.Text = "按月调度运行日"
            Label_name_startTime.Text = "调度运行开始时间"
            Label_name_runTime.Text = "调度运行时间"
            GroupBox_custom.Text = "自定义星期"
            Label_name_customDay.Text = "开机日"
            Label_name_customStart.Text = "开机时间(min)"
            Label_name_customRun.Text = "运行时间(min)"
        Else
            GroupBox_schedule.Text = "Scheduled Run"
            CheckBox_SMS.Text = "SMS Module Enable"
            Label_name_mode.Text = "Schedule Select"
            Label_name_week.Text = "Run Day"
            Label_name_monthDay.Text = "Monthly Run Day"
            Label_name_startTime.Text = "Start Time"
            Label_name_runTime.Text = "Run Time"
            GroupBox_custom.Text = "Custom Week"
            Label_name_customDay.Text = "Day"
            Label_name_customStart.Text = "Start(min)"
            Label_name_customRun.Text = "Run Time(min)"
        End If
    End Sub

    Private Sub ReadValue()
        Dim i As Integer
        Try
            ' Any nonzero value counts as enabled.
            CheckBox_SMS.Checked = (IndataConfig(352) <> 0)
            ' Setting SelectedIndex raises ComboBox_mode_SelectedIndexChanged, which enables the
            ' fields for that schedule. A stored value outside the list, or a value beyond a
            ' TrackBar or NumericUpDown range, throws. The catch then shows the message and
            ' returns, leaving the later controls and the labels below as they were.
            ComboBox_mode.SelectedIndex = IndataConfig(353)
            ComboBox_week.SelectedIndex = IndataConfig(354)
            TrackBar_monthDay.Value = IndataConfig(355)
            TrackBar_startTime.Value = IndataConfig(356)
            TrackBar_runTime.Value = IndataConfig(357)
            For i = 0 To 15
                ComboBox_customDay(i).SelectedIndex = IndataConfig(358 + 3 * i)
                NumericUpDown_customStart(i).Value = IndataConfig(359 + 3 * i)
                NumericUpDown_customRun(i).Value = IndataConfig(360 + 3 * i)
                ' The handlers are called directly because ValueChanged does not fire when the
                ' value stays the same, for example 0 on a fresh form, and the labels would then
                ' stay blank.
                CustomNumeric_ValueChanged(NumericUpDown_customStart(i), EventArgs.Empty)
                CustomNumeric_ValueChanged(NumericUpDown_customRun(i), EventArgs.Empty)
            Next
        Catch ex As Exception
            MsgBox(Text & "   " & Info(info_Text.读取配置数据错误))
            Return
        End Try
        ' A value equal to the slider's old one raises no ValueChanged, so the labels are set here.
        TrackBarNum_Scroll(TrackBar_monthDay, EventArgs.Empty)
        TrackBarNum_Scroll(TrackBar_startTime, EventArgs.Empty)
        TrackBarNum_Scroll(TrackBar_runTime, EventArgs.Empty)
    End Sub

    Private Sub WriteValue()
        Dim i As Integer
        Try
            ' IIf returns Object, so 1 or 0 is converted on assignment.
            IndataConfig(352) = IIf(CheckBox_SMS.Checked, 1, 0)
            ' With nothing selected, SelectedIndex is -1 and CUShort throws OverflowException. The
            ' catch then shows it, and the fields after the failing one are not written while the
            ' earlier ones already are.
            IndataConfig(353) = CUShort(ComboBox_mode.SelectedIndex)
            IndataConfig(354) = CUShort(ComboBox_week.SelectedIndex)
            IndataConfig(355) = TrackBar_monthDay.Value
            IndataConfig(356) = TrackBar_startTime.Value
            IndataConfig(357) = TrackBar_runTime.Value
            For i = 0 To 15
                IndataConfig(358 + 3 * i) = CUShort(ComboBox_customDay(i).SelectedIndex)
                IndataConfig(359 + 3 * i) = NumericUpDown_customStart(i).Value
                IndataConfig(360 + 3 * i) = NumericUpDown_customRun(i).Value
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Minutes after midnight as hh:mm: 1080 gives 18:00.
    ''' </summary>
    Private Function HourMinute(ByVal minutes As Integer) As String
        ' Integer division gives the hours and Mod the minutes: 1439 gives 23:59 and 75 gives
        ' 01:15.
        Return Format(minutes \ 60, "00") & ":" & Format(minutes Mod 60, "00")
    End Function

    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                              Handles TrackBar_monthDay.ValueChanged, TrackBar_startTime.ValueChanged, TrackBar_runTime.ValueChanged
        ' Handles both dragging and Value set from code, including the calls ReadValue makes
        ' directly.
        Dim senderTrackBar As TrackBar = sender
        Select Case senderTrackBar.Name
            Case TrackBar_monthDay.Name
                ' Setting the NumericUpDown raises MultiNumericUpDown_ValueChanged, which writes
                ' the same value back to the TrackBar. That raises no further ValueChanged, so the
                ' pair does not loop.
                NumericUpDown_monthDay.Value = senderTrackBar.Value
                Label_value_monthDay.Text = CStr(senderTrackBar.Value)
            Case TrackBar_startTime.Name
                NumericUpDown_startTime.Value = senderTrackBar.Value
                Label_value_startTime.Text = HourMinute(senderTrackBar.Value)
            Case TrackBar_runTime.Name
                NumericUpDown_runTime.Value = senderTrackBar.Value
                ' DisTime receives the minutes times 60, so 90 is passed as 5400.
                Label_value_runTime.Text = Common.DisTime(senderTrackBar.Value * 60, 1)
        End Select
    End Sub
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                NumericUpDown_monthDay.ValueChanged, NumericUpDown_startTime.ValueChanged, NumericUpDown_runTime.ValueChanged
        Dim senderNumeric As NumericUpDown = sender
        Select Case senderNumeric.Name
            Case NumericUpDown_monthDay.Name
                ' Setting the TrackBar raises TrackBarNum_Scroll, which updates the value label.
                ' It also sets this NumericUpDown again, but to the value it already holds, so no
                ' further event follows.
                TrackBar_monthDay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_startTime.Name
                TrackBar_startTime.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_runTime.Name
                TrackBar_runTime.Value = Convert.ToInt32(senderNumeric.Value)
        End Select
    End Sub
    Private Sub CustomNumeric_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim senderNumeric As NumericUpDown = sender
        ' Tag holds the row index set in Load, converted back from Object.
        Dim i As Integer = senderNumeric.Tag
        ' A reference comparison against the start box of that row decides which label to update.
        ' Any other sender is taken to be the run box of the same row.
        If senderNumeric Is NumericUpDown_customStart(i) Then
            Label_value_customStart(i).Text = HourMinute(senderNumeric.Value)
        Else
            ' Decimal Value times 60, so a run of 30 is passed to DisTime as 1800.
            Label_value_customRun(i).Text = Common.DisTime(senderNumeric.Value * 60, 1)
        End If
    End Sub
    ''' <summary>
    ''' Only the fields of the selected schedule are editable: the run day when weekly, the day of
    ''' the month when monthly, the custom slots for a custom week.
    ''' </summary>
    Private Sub ComboBox_mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_mode.SelectedIndexChanged
        ' Index 0 (daily) or no selection (-1) disables all three groups, since only 1, 2 and 3
        ' match.
        ComboBox_week.Enabled = (ComboBox_mode.SelectedIndex = 1)
        Panel_monthDay.Enabled = (ComboBox_mode.SelectedIndex = 2)
        GroupBox_custom.Enabled = (ComboBox_mode.SelectedIndex = 3)
    End Sub
End Class
