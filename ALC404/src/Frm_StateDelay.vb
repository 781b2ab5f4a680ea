' Lets the user view and edit a set of start, stop and other timer delays held in the shared
' IndataConfig array, with one TrackBar, NumericUpDown and value label per setting. On load the
' form sets its captions for the language chosen by InitValue(1), then copies IndataConfig into
' the TrackBars and refreshes the labels. Each TrackBar and its NumericUpDown mirror each other
' through the two ValueChanged handlers at the bottom. Values go back into IndataConfig on close,
' and whenever Enabled changes while the shared ReadWriteFlag asks for a write. The two
' speed-pulse settings are kept on their TrackBars in tenths, so their boxes and labels are scaled
' by ten.
Imports ALC404.Common
Public Class Frm_StateDelay

    ''' <summary>
    ''' Enabled changing acts as a signal from outside the form: the shared ReadWriteFlag chooses
    ''' whether to reload the controls from IndataConfig (1) or save them into it (2). Any other
    ''' value does nothing. The handler runs both when the form is enabled and when it is disabled.
    ''' </summary>
    Private Sub Frm_StateDelay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag = 1 Then  '读
            initform()
        ElseIf ReadWriteFlag = 2 Then   '写
            WriteValue()
        End If
        ' The flag is cleared after every Enabled change, so the next toggle reads or writes only
        ' if the flag has been set again.
        ReadWriteFlag = 0
    End Sub
    ''' <summary>
    ''' Closing always saves, so edits reach IndataConfig even if no write request came through
    ''' ReadWriteFlag.
    ''' </summary>
    Private Sub Frm_StateDelay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' Loads the stored values into the controls, then rebuilds every value label from its
    ''' TrackBar.
    ''' </summary>
    Private Sub initform()

        ' Assigning a TrackBar the value it already holds raises no ValueChanged, so
        ' TrackBarNum_Scroll would not refresh that label. The explicit label updates below cover
        ' that case and the first load.
        ReadValue()
        ' 起动定时器

        StartTimer_Label1.Text = Common.DisTime(CUInt(StartTimer_TrackBar1.Value), 1)
        StartTimer_Label2.Text = Common.DisTime(CUInt(StartTimer_TrackBar2.Value), 1)
        StartTimer_Label3.Text = Common.DisTime(CUInt(StartTimer_TrackBar3.Value), 1)
        StartTimer_Label4.Text = Common.DisTime(CUInt(StartTimer_TrackBar4.Value), 1)
        StartTimer_Label5.Text = Common.DisTime(CUInt(StartTimer_TrackBar5.Value), 1)
        StartTimer_Label6.Text = Common.DisTime(CUInt(StartTimer_TrackBar6.Value), 1)
        StartTimer_Label7.Text = Common.DisTime(CUInt(StartTimer_TrackBar7.Value), 1)


        StopTimer_Label1.Text = Common.DisTime(CUInt(StopTimer_TrackBar1.Value), 1)
        StopTimer_Label2.Text = Common.DisTime(CUInt(StopTimer_TrackBar2.Value), 1)
        StopTimer_Label3.Text = Common.DisTime(CUInt(StopTimer_TrackBar3.Value), 1)
        StopTimer_Label4.Text = Common.DisTime(CUInt(StopTimer_TrackBar4.Value), 1)

        ' 其它定时器
        OtherTimer_Label2.Text = Common.DisTime(CUInt(OtherTimer_TrackBar2.Value), 1)
        OtherTimer_Label3.Text = Common.DisTime(CUInt(OtherTimer_TrackBar3.Value), 1)

        ' 脉冲输出时间
        If TrackBar_riseSpeedPulse.Value Mod 10 Then
            ' The rise pulse TrackBar counts 100 ms steps. A value that is not a multiple of ten
            ' is split into a quotient passed to DisTime and a remainder shown in ms. For example,
            ' 25 gives DisTime(2, 1) & " 500ms", while 7 has a zero quotient and shows only
            ' "700ms". The integer results serve as conditions, so any nonzero value counts as
            ' True.
            If TrackBar_riseSpeedPulse.Value \ 10 Then
                Label_value_riseSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_riseSpeedPulse.Value \ 10), 1) & " " & (TrackBar_riseSpeedPulse.Value Mod 10) * 100 & "ms"
            Else
                Label_value_riseSpeedPulse.Text = (TrackBar_riseSpeedPulse.Value Mod 10) * 100 & "ms"
            End If

        Else
            ' The value is an exact multiple of ten here, so the division has no fraction: 30
            ' passes 3 to DisTime.
            Label_value_riseSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_riseSpeedPulse.Value / 10), 1)
        End If

        ' Same split as the rise pulse: for example, 12 gives DisTime(1, 1) & " 200ms", 4 gives
        ' "400ms" and 20 gives DisTime(2, 1).
        If TrackBar_dropSpeedPulse.Value Mod 10 Then
            If TrackBar_dropSpeedPulse.Value \ 10 Then
                Label_value_dropSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_dropSpeedPulse.Value \ 10), 1) & " " & (TrackBar_dropSpeedPulse.Value Mod 10) * 100 & "ms"
            Else
                Label_value_dropSpeedPulse.Text = (TrackBar_dropSpeedPulse.Value Mod 10) * 100 & "ms"
            End If

        Else
            Label_value_dropSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_dropSpeedPulse.Value / 10), 1)
        End If

        OtherTimer_Label6.Text = DisTime(CUInt(OtherTimer_TrackBar6.Value), 1)

        '燃油输出时间
        Label2.Text = DisTime(CUInt(TrackBar1.Value), 1)
    End Sub
    ''' <summary>
    ''' Captions are set before the values are loaded, so the form shows both in the chosen language
    ''' from its first paint.
    ''' </summary>
    Private Sub Frm_StateDelay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        initform()
    End Sub
    Private Sub Linguister()
        ' InitValue(1) picks the caption set: 0 and 2 each have their own set of strings, and any
        ' other value falls through to English.
        If InitValue(1) = 0 Then  '中文
            GroupBox_startTimer.Text = "开机定时器"
            Label_name_startDelay.Text = "开机延时"
            StartTimer_Name_Label02.Text = "预热时间"
            StartTimer_Name_Label03.Text = "起动时间"
            StartTimer_Name_Label04.Text = "起动间隔时间"
            StartTimer_Name_Label05.Text = "安全运行时间"
            StartTimer_Name_Label06.Text = "开机怠速时间"
            StartTimer_Name_Label07.Text = "高速暖机时间"
            GroupBox_stopTimer.Text = "停机定时器"
            StopTimer_Name_Label01.Text = "高速散热时间"
            StopTimer_Name_Label02.Text = "停机怠速时间"
            StopTimer_Name_Label03.Text = "得电停机时间"
            StopTimer_Name_Label04.Text = "等待停稳延时"
            GroupBox_otherTimer.Text = "其它定时器"
            OtherTimer_Name_Label02.Text = "音响报警时间"
            OtherTimer_Name_Label03.Text = "灯输出间隔时间"
            Label_name_riseSpeedPulse.Text = "升速脉冲输出时间"
            Label_name_dropSpeedPulse.Text = "降速脉冲输出时间"
            OtherTimer_Name_Label06.Text = "停机延时"
            Label1.Text = "燃油输出时间"
        ElseIf InitValue(1) = 2 Then '台湾繁体
            GroupBox_startTimer.Text = "开机定时器"
            Label_name_startDelay.Text = "开机延时"
            StartTimer_Name_Label02.Text = "预热时间"
            StartTimer_Name_Label03.Text = "起动时间"
            StartTimer_Name_Label04.Text = "起动间隔时间"
            StartTimer_Name_Label05.Text = "安全运行时间"
            StartTimer_Name_Label06.Text = "开机怠速时间"
            StartTimer_Name_Label07.Text = "高速暖机时间"
            GroupBox_stopTimer.Text = "停机定时器"
            StopTimer_Name_Label01.Text = "高速散热时间"
            StopTimer_Name_Label02.Text = "停机怠速时间"
            StopTimer_Name_Label03.Text = "得电停机时间"
            StopTimer_Name_Label04.Text = "机组停稳时间"
            GroupBox_otherTimer.Text = "其它定时器"
            OtherTimer_Name_Label02.Text = "音响报警时间"
            OtherTimer_Name_Label03.Text = "灯输出间隔时间"
            Label_name_riseSpeedPulse.Text = "升速脉冲输出时间"
            Label_name_dropSpeedPulse.Text = "降速脉冲输出时间"
            OtherTimer_Name_Label06.Text = "停机延时"
            Label1.Text = "燃油输出时间"
        Else '英文
            ' English captions, used for every language code other than 0 and 2.
            GroupBox_startTimer.Text = "Start Timers"
            Label_name_startDelay.Text = "Start Delay"
            StartTimer_Name_Label02.Text = "Preheat Delay"
            StartTimer_Name_Label03.Text = "Cranking Time"
            StartTimer_Name_Label04.Text = "Crank Rest Time"
            StartTimer_Name_Label05.Text = "Safety On Time"
            StartTimer_Name_Label06.Text = "Start Idle Time"
            StartTimer_Name_Label07.Text = "Warming Up Time"
            GroupBox_stopTimer.Text = "Stop Timers"
            StopTimer_Name_Label01.Text = "Cooling Time"
            StopTimer_Name_Label02.Text = "Stop Idle Time"
            StopTimer_Name_Label03.Text = "ETS Hold Time"
            StopTimer_Name_Label04.Text = "Wait Stop Time"
            GroupBox_otherTimer.Text = "Other Timers"
            OtherTimer_Name_Label02.Text = "Audible Alarm Time"
            OtherTimer_Name_Label03.Text = "Lights On Interval"
            Label_name_riseSpeedPulse.Text = "Rise Speed Pulse Time"
            Label_name_dropSpeedPulse.Text = "Drop Speed Pulse Time"
            OtherTimer_Name_Label06.Text = "Stop Delay"
            Label1.Text = "Fuel Output Time"
        End If


    End Sub
    ''' <summary>
    ''' One handler serves every TrackBar. It pushes the new value into the paired NumericUpDown and
    ''' rebuilds the label. Setting the box raises MultiNumericUpDown_ValueChanged, which writes the
    ''' same value back to the TrackBar. Because that value is unchanged, no further event fires and
    ''' the round trip stops.
    ''' </summary>
    Private Sub TrackBarNum_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartTimer_TrackBar1.ValueChanged, StartTimer_TrackBar2.ValueChanged, StartTimer_TrackBar3.ValueChanged, StartTimer_TrackBar4.ValueChanged, _
    StartTimer_TrackBar5.ValueChanged, StartTimer_TrackBar6.ValueChanged, StartTimer_TrackBar7.ValueChanged, StopTimer_TrackBar1.ValueChanged, StopTimer_TrackBar2.ValueChanged, StopTimer_TrackBar3.ValueChanged, _
    StopTimer_TrackBar4.ValueChanged, OtherTimer_TrackBar2.ValueChanged, OtherTimer_TrackBar3.ValueChanged, TrackBar_riseSpeedPulse.ValueChanged, _
    TrackBar_dropSpeedPulse.ValueChanged, OtherTimer_TrackBar6.ValueChanged, TrackBar1.ValueChanged



        ' The sender is cast without a check, so only TrackBars may be wired to this handler. The
        ' Select below matches on Name, so each control name must be unique.
        Dim temp As TrackBar = sender
        Select Case temp.Name
            Case StartTimer_TrackBar1.Name
                StartTimer_NumericUpDown1.Value = StartTimer_TrackBar1.Value
                StartTimer_Label1.Text = Common.DisTime(CUInt(StartTimer_TrackBar1.Value), 1)
            Case StartTimer_TrackBar2.Name
                StartTimer_NumericUpDown2.Value = StartTimer_TrackBar2.Value
                StartTimer_Label2.Text = Common.DisTime(CUInt(StartTimer_TrackBar2.Value), 1)
            Case StartTimer_TrackBar3.Name
                StartTimer_NumericUpDown3.Value = StartTimer_TrackBar3.Value
                StartTimer_Label3.Text = Common.DisTime(CUInt(StartTimer_TrackBar3.Value), 1)
            Case StartTimer_TrackBar4.Name
                StartTimer_NumericUpDown4.Value = StartTimer_TrackBar4.Value
                StartTimer_Label4.Text = Common.DisTime(CUInt(StartTimer_TrackBar4.Value), 1)
            Case StartTimer_TrackBar5.Name
                StartTimer_NumericUpDown5.Value = StartTimer_TrackBar5.Value
                StartTimer_Label5.Text = Common.DisTime(CUInt(StartTimer_TrackBar5.Value), 1)
            Case StartTimer_TrackBar6.Name
                StartTimer_NumericUpDown6.Value = StartTimer_TrackBar6.Value
                StartTimer_Label6.Text = Common.DisTime(CUInt(StartTimer_TrackBar6.Value), 1)
            Case StartTimer_TrackBar7.Name
                StartTimer_NumericUpDown7.Value = StartTimer_TrackBar7.Value
                StartTimer_Label7.Text = Common.DisTime(CUInt(StartTimer_TrackBar7.Value), 1)
            Case StopTimer_TrackBar1.Name
                StopTimer_NumericUpDown1.Value = StopTimer_TrackBar1.Value
                StopTimer_Label1.Text = Common.DisTime(CUInt(StopTimer_TrackBar1.Value), 1)
            Case StopTimer_TrackBar2.Name
                StopTimer_NumericUpDown2.Value = StopTimer_TrackBar2.Value
                StopTimer_Label2.Text = Common.DisTime(CUInt(StopTimer_TrackBar2.Value), 1)
            Case StopTimer_TrackBar3.Name
                StopTimer_NumericUpDown3.Value = StopTimer_TrackBar3.Value
                StopTimer_Label3.Text = Common.DisTime(CUInt(StopTimer_TrackBar3.Value), 1)
            Case StopTimer_TrackBar4.Name
                StopTimer_NumericUpDown4.Value = StopTimer_TrackBar4.Value
                StopTimer_Label4.Text = Common.DisTime(CUInt(StopTimer_TrackBar4.Value), 1)
            Case OtherTimer_TrackBar2.Name
                OtherTimer_NumericUpDown2.Value = OtherTimer_TrackBar2.Value
                OtherTimer_Label2.Text = Common.DisTime(CUInt(OtherTimer_TrackBar2.Value), 1)
            Case OtherTimer_TrackBar3.Name
                OtherTimer_NumericUpDown3.Value = OtherTimer_TrackBar3.Value
                OtherTimer_Label3.Text = Common.DisTime(CUInt(OtherTimer_TrackBar3.Value), 1)
            Case TrackBar_riseSpeedPulse.Name
                ' The box shows the pulse in whole units with a fraction, one tenth of the
                ' TrackBar value: 25 becomes 2.5.
                NumericUpDown_riseSpeedPulse.Value = TrackBar_riseSpeedPulse.Value / 10
                If TrackBar_riseSpeedPulse.Value Mod 10 Then
                    If TrackBar_riseSpeedPulse.Value \ 10 Then
                        Label_value_riseSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_riseSpeedPulse.Value \ 10), 1) & " " & (TrackBar_riseSpeedPulse.Value Mod 10) * 100 & "ms"
                    Else
                        Label_value_riseSpeedPulse.Text = (TrackBar_riseSpeedPulse.Value Mod 10) * 100 & "ms"
                    End If

                Else
                    ' Reached only when the remainder is zero, so the division is exact and CUInt
                    ' does no rounding.
                    Label_value_riseSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_riseSpeedPulse.Value / 10), 1)
                End If

            Case TrackBar_dropSpeedPulse.Name
                ' Drop pulse uses the same scale as the rise pulse: a TrackBar value of 15 puts
                ' 1.5 in the box.
                NumericUpDown_dropSpeedPulse.Value = TrackBar_dropSpeedPulse.Value / 10
                If TrackBar_dropSpeedPulse.Value Mod 10 Then
                    If TrackBar_dropSpeedPulse.Value \ 10 Then
                        Label_value_dropSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_dropSpeedPulse.Value \ 10), 1) & " " & (TrackBar_dropSpeedPulse.Value Mod 10) * 100 & "ms"
                    Else
                        Label_value_dropSpeedPulse.Text = (TrackBar_dropSpeedPulse.Value Mod 10) * 100 & "ms"
                    End If

                Else
                    Label_value_dropSpeedPulse.Text = Common.DisTime(CUInt(TrackBar_dropSpeedPulse.Value / 10), 1)
                End If

            Case OtherTimer_TrackBar6.Name
                OtherTimer_NumericUpDown6.Value = OtherTimer_TrackBar6.Value
                OtherTimer_Label6.Text = Common.DisTime(CUInt(OtherTimer_TrackBar6.Value), 1)

            ' Fuel output time has no scaling: the box, the TrackBar and the stored slot all hold
            ' the same integer.
            Case TrackBar1.Name  '燃油输出时间
                NumericUpDown1.Value = TrackBar1.Value
                Label2.Text = DisTime(CUInt(TrackBar1.Value), 1)
        End Select

    End Sub
    ''' <summary>
    ''' Copies IndataConfig slots into the TrackBars; each assignment also raises
    ''' TrackBarNum_Scroll, which updates the paired box and label. Slot 1 goes to
    ''' OtherTimer_TrackBar6, not to a start timer. Slots 14 and 15 hold the pulse times in tenths.
    ''' </summary>
    Private Sub ReadValue()
        Try

            ' 开机定时器
            StartTimer_TrackBar1.Value = IndataConfig(0)
            ' Slots 2 to 7 map in order to start timers 2 to 7, and slots 8 to 11 map to stop
            ' timers 1 to 4.
            StartTimer_TrackBar2.Value = IndataConfig(2)
            StartTimer_TrackBar3.Value = IndataConfig(3)
            StartTimer_TrackBar4.Value = IndataConfig(4)
            StartTimer_TrackBar5.Value = IndataConfig(5)
            StartTimer_TrackBar6.Value = IndataConfig(6)
            StartTimer_TrackBar7.Value = IndataConfig(7)

            ' 停机定时器
            StopTimer_TrackBar1.Value = IndataConfig(8)
            StopTimer_TrackBar2.Value = IndataConfig(9)
            StopTimer_TrackBar3.Value = IndataConfig(10)
            StopTimer_TrackBar4.Value = IndataConfig(11)

            ' 其它定时器
            OtherTimer_TrackBar2.Value = IndataConfig(12)
            OtherTimer_TrackBar3.Value = IndataConfig(13)
            ' 升速脉冲输出时间
            TrackBar_riseSpeedPulse.Value = IndataConfig(14)
            ' 降速脉冲输出时间
            TrackBar_dropSpeedPulse.Value = IndataConfig(15)
            ' Slot 1 is read last even though start timer 1 uses slot 0. WriteValue keeps the same
            ' mapping, so the two methods must change together.
            OtherTimer_TrackBar6.Value = IndataConfig(1)

            '燃油输出时间
            TrackBar1.Value = IndataConfig(16)

        Catch ex As Exception
            ' A value outside a TrackBar's Minimum to Maximum range throws while it is being
            ' assigned. Every later assignment is then skipped, those controls keep their previous
            ' values, and a localized read-error message is shown instead.
            MsgBox(Text & "   " & Common.Info(info_Text.读取配置数据错误))

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of ReadValue: each TrackBar value goes back to the slot it was read from. The pulse
    ''' slots receive tenths, not the scaled NumericUpDown values.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' 起动定时器
            IndataConfig(0) = StartTimer_TrackBar1.Value
            ' Start timers 2 to 7 go to slots 2 to 7 in order. Slot 1 is filled further down from
            ' OtherTimer_TrackBar6.
            IndataConfig(2) = StartTimer_TrackBar2.Value
            IndataConfig(3) = StartTimer_TrackBar3.Value
            IndataConfig(4) = StartTimer_TrackBar4.Value
            IndataConfig(5) = StartTimer_TrackBar5.Value
            IndataConfig(6) = StartTimer_TrackBar6.Value
            IndataConfig(7) = StartTimer_TrackBar7.Value

            ' 停机定时器
            IndataConfig(8) = StopTimer_TrackBar1.Value
            IndataConfig(9) = StopTimer_TrackBar2.Value
            IndataConfig(10) = StopTimer_TrackBar3.Value
            IndataConfig(11) = StopTimer_TrackBar4.Value

            ' 其它定时器
            IndataConfig(12) = OtherTimer_TrackBar2.Value
            IndataConfig(13) = OtherTimer_TrackBar3.Value
            ' 升速脉冲输出时间
            IndataConfig(14) = TrackBar_riseSpeedPulse.Value
            ' 降速脉冲输出时间
            IndataConfig(15) = TrackBar_dropSpeedPulse.Value
            ' Slot 1 receives the stop delay, matching where ReadValue loads it from.
            IndataConfig(1) = OtherTimer_TrackBar6.Value

            ' 燃油输出时间
            Define.IndataConfig(16) = TrackBar1.Value

        Catch ex As Exception
            ' A failure while saving shows the full exception text rather than the localized
            ' message that reading uses.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Reverse direction of the sync: a change in any NumericUpDown is copied into its TrackBar.
    ''' That in turn fires TrackBarNum_Scroll, which refreshes the label.
    ''' </summary>
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartTimer_NumericUpDown1.ValueChanged, StartTimer_NumericUpDown2.ValueChanged, StartTimer_NumericUpDown3.ValueChanged, StartTimer_NumericUpDown4.ValueChanged, _
         StartTimer_NumericUpDown5.ValueChanged, StartTimer_NumericUpDown6.ValueChanged, StartTimer_NumericUpDown7.ValueChanged, StopTimer_NumericUpDown1.ValueChanged, StopTimer_NumericUpDown2.ValueChanged, StopTimer_NumericUpDown3.ValueChanged, _
         StopTimer_NumericUpDown4.ValueChanged, OtherTimer_NumericUpDown2.ValueChanged, OtherTimer_NumericUpDown3.ValueChanged, NumericUpDown_riseSpeedPulse.ValueChanged, _
         NumericUpDown_dropSpeedPulse.ValueChanged, NumericUpDown1.ValueChanged, OtherTimer_NumericUpDown6.ValueChanged

        ' The same unchecked cast and name matching as the TrackBar handler apply here.
        Dim temp As NumericUpDown = sender
        Select Case temp.Name
            Case StartTimer_NumericUpDown1.Name
                StartTimer_TrackBar1.Value = Convert.ToInt32(StartTimer_NumericUpDown1.Value)
            Case StartTimer_NumericUpDown2.Name
                StartTimer_TrackBar2.Value = Convert.ToInt32(StartTimer_NumericUpDown2.Value)
            Case StartTimer_NumericUpDown3.Name
                StartTimer_TrackBar3.Value = Convert.ToInt32(StartTimer_NumericUpDown3.Value)
            Case StartTimer_NumericUpDown4.Name
                StartTimer_TrackBar4.Value = Convert.ToInt32(StartTimer_NumericUpDown4.Value)
            Case StartTimer_NumericUpDown5.Name
                StartTimer_TrackBar5.Value = Convert.ToInt32(StartTimer_NumericUpDown5.Value)
            Case StartTimer_NumericUpDown6.Name
                StartTimer_TrackBar6.Value = Convert.ToInt32(StartTimer_NumericUpDown6.Value)
            Case StartTimer_NumericUpDown7.Name
                StartTimer_TrackBar7.Value = Convert.ToInt32(StartTimer_NumericUpDown7.Value)
            Case StopTimer_NumericUpDown1.Name
                StopTimer_TrackBar1.Value = Convert.ToInt32(StopTimer_NumericUpDown1.Value)
            Case StopTimer_NumericUpDown2.Name
                StopTimer_TrackBar2.Value = Convert.ToInt32(StopTimer_NumericUpDown2.Value)
            Case StopTimer_NumericUpDown3.Name
                StopTimer_TrackBar3.Value = Convert.ToInt32(StopTimer_NumericUpDown3.Value)
            Case StopTimer_NumericUpDown4.Name
                StopTimer_TrackBar4.Value = Convert.ToInt32(StopTimer_NumericUpDown4.Value)
            Case OtherTimer_NumericUpDown2.Name
                OtherTimer_TrackBar2.Value = Convert.ToInt32(OtherTimer_NumericUpDown2.Value)
            Case OtherTimer_NumericUpDown3.Name
                OtherTimer_TrackBar3.Value = Convert.ToInt32(OtherTimer_NumericUpDown3.Value)
            Case NumericUpDown_riseSpeedPulse.Name
                ' Multiplying by ten turns the box value back into the TrackBar's tenths: 2.5
                ' becomes 25. A result outside the TrackBar's range throws
                ' ArgumentOutOfRangeException, which is not caught here.
                TrackBar_riseSpeedPulse.Value = Convert.ToInt32(NumericUpDown_riseSpeedPulse.Value * 10)
            Case NumericUpDown_dropSpeedPulse.Name
                TrackBar_dropSpeedPulse.Value = Convert.ToInt32(NumericUpDown_dropSpeedPulse.Value * 10)
            Case OtherTimer_NumericUpDown6.Name
                OtherTimer_TrackBar6.Value = Convert.ToInt32(OtherTimer_NumericUpDown6.Value)
            Case NumericUpDown1.Name
                TrackBar1.Value = Convert.ToInt32(NumericUpDown1.Value)
        End Select
    End Sub
End Class
