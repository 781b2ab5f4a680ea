' Supplies the captions of an engine and generator monitoring form in simplified Chinese,
' traditional Chinese or English, chosen by InitValue(1) in Linguister and by Language in SetTip.
' SensorName rebuilds a programmable sensor's caption from ten configuration registers in
' ModConfig, where each character is either stored as a byte or looked up in the StrWord,
' OtherStrWord and LabelStrWord tables. Clicks on the two alarm lists show the selected alarm in
' ToolTip1, and resizing keeps Panel1 centred. The fourteen Y/N output buttons become a request
' held in RemoteContorlFlag and ComCmd.RemoteControl.
Imports System.Runtime.InteropServices
Imports NorleNix

Partial Public Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns the caption of each listed control from InitValue(1): 0 selects simplified Chinese,
    ''' 2 selects traditional Chinese, and any other value falls to the English branch, so an
    ''' unexpected setting still gives readable captions. The three branches write the same set of
    ''' controls, so a control added to one branch must also be added to the other two, or it keeps
    ''' its previous text after a language switch.
    ''' </summary>
    Private Sub Linguister()

        If InitValue(1) = 0 Then
            GroupBox_engineInfo.Text = "发动机信息"
            Label_name_speed.Text = "发动机转速"
            Label_name_battery.Text = "电池电压"
            Label_name_charger.Text = "D+电压"
            GroupBox_sensorInfo.Text = "传感器信息"
            ' The three sensor captions come from Get_Sensor_String with the same arguments in
            ' every branch, not from literal text, so they are the only captions here that do not
            ' change with the branch.
            Label_name_sensor1.Text = Get_Sensor_String(1, 5, True)
            Label_name_sensor2.Text = Get_Sensor_String(2, 6, True)
            Label_name_sensor3.Text = Get_Sensor_String(3, 7, True)
            GroupBox_ECU.Text = "发动机增强信息"
            Label_name_collantTemperature.Text = "冷却液温度"
            Label_name_oilPressure.Text = "机油压力"
            Label_name_CoolantPress.Text = "冷却液压力"
            Label_name_fuelPress.Text = "燃油压力"
            Label_name_TurboPress.Text = "涡轮压力"
            Label_name_InletTemp.Text = "进气口温度"
            Label_name_ExhaustTemp.Text = "排气口温度"
            Label_name_CoolantLevel.Text = "冷却液位"
            Label_name_fuelTemp.Text = "燃油温度"
            Label_name_oilTemp.Text = "机油温度"
            Label_name_FuelConsume.Text = "燃油消耗"
            Label_name_totalFuelConsume.Text = "累计燃油消耗"
            GroupBox_alarm.Text = "报警"
            Label_shutdownAlarm.Text = "停机报警"
            Label_warnAlarm.Text = "警告"
            GroupBox_InputPortStatus.Text = "输入口"
            Label_name_InputPort1.Text = "输入口 1"
            Label_name_InputPort2.Text = "输入口 2"
            Label_name_InputPort3.Text = "输入口 3"
            Label_name_InputPort4.Text = "输入口 4"
            Label_name_InputPort5.Text = "输入口 5"
            Label_name_EmergencyStop.Text = "紧急停机"
            GroupBox16.Text = "输出口"
            Button_remoteOutput1.Text = "输出"
            Button_remoteOutput2.Text = "输出"
            Button_remoteOutput3.Text = "输出"
            Button_remoteOutput4.Text = "输出"
            Button_remoteOutput5.Text = "输出"
            Button_remoteOutput6.Text = "输出"
            Button_remoteOutput7.Text = "输出"
            Button_remoteNoOutput1.Text = "不输"
            Button_remoteNoOutput2.Text = "不输"
            Button_remoteNoOutput3.Text = "不输"
            Button_remoteNoOutput4.Text = "不输"
            Button_remoteNoOutput5.Text = "不输"
            Button_remoteNoOutput6.Text = "不输"
            Button_remoteNoOutput7.Text = "不输"
            Label_name_Output1.Text = "输出口 1"
            Label_name_Output2.Text = "输出口 2"
            Label_name_Output3.Text = "输出口 3"
            Label_name_Output4.Text = "输出口 4"
            Label_name_Output5.Text = "输出口 5"
            Label_name_Output6.Text = "输出口 6"
            Label_name_Output7.Text = "输出口 7"
            Label_name_Output_Crank.Text = "起动继电器输出"
            GroupBox_availableMachineTime.Text = "本次开机"
            Label_name_tempGenKwh.Text = "电能"
            Label_name_tempRunTime.Text = "时间"
            GroupBox_accumulativeTotal.Text = "累计开机"
            Label_name_TotalRunTime.Text = "时间"
            Label_name_TotalGenKwh.Text = "电能"
            Label_name_totalStartTimes.Text = "次数"
            Label_name_totalLowBatVoltStartTime.Text = "累计充电时间"
            GroupBox_status.Text = "状态及延时"
            Label_name_engineStatus.Text = "发电机状态"
            Label_name_remoteStartStatus.Text = "远程开机状态"
            Label_name_lowBatVoltStart.Text = "电池欠压开机状态"
            Label_name_mainsStatus.Text = "市电状态"
            GroupBox_systemStatus.Text = "系统状态"
            Label_name_stopMode.Text = "系统在停机模式"
            Label_name_manulMode.Text = "系统在手动模式"
            Label_name_autoMode.Text = "系统在自动模式"
            Label_name_commonAlarm.Text = "公共报警指示灯"
            Label_name_commonWarn.Text = "公共警告指示灯"
            Label_name_commonShutdown.Text = "公共停机指示灯"
            Label_name_runLed.Text = "发动机运行指示灯"

        ElseIf InitValue(1) = 2 Then
            '繁体
            GroupBox_engineInfo.Text = "發動機信息"
            Label_name_speed.Text = "發動機轉速"
            Label_name_battery.Text = "電池電壓"
            Label_name_charger.Text = "D+電壓"
            GroupBox_sensorInfo.Text = "傳感器信息"
            Label_name_sensor1.Text = Get_Sensor_String(1, 5, True)
            Label_name_sensor2.Text = Get_Sensor_String(2, 6, True)
            Label_name_sensor3.Text = Get_Sensor_String(3, 7, True)
            GroupBox_ECU.Text = "發動機增强信息"
            Label_name_collantTemperature.Text = "冷卻液溫度"
            Label_name_oilPressure.Text = "機油壓力"
            Label_name_CoolantPress.Text = "冷却液壓力"
            Label_name_fuelPress.Text = "燃油壓力"
            Label_name_TurboPress.Text = "渦輪壓力"
            Label_name_InletTemp.Text = "進氣口溫度"
            Label_name_ExhaustTemp.Text = "排氣口溫度"
            Label_name_CoolantLevel.Text = "冷却液位"
            Label_name_fuelTemp.Text = "燃油溫度"
            Label_name_oilTemp.Text = "機油溫度"
            Label_name_FuelConsume.Text = "燃油消耗"
            Label_name_totalFuelConsume.Text = "累計燃油消耗"
            GroupBox_alarm.Text = "報警"
            Label_shutdownAlarm.Text = "停機報警"
            Label_warnAlarm.Text = "警告"
            GroupBox_InputPortStatus.Text = "輸入口"
            Button_remoteOutput1.Text = "输出"
            Button_remoteOutput2.Text = "输出"
            Button_remoteOutput3.Text = "输出"
            Button_remoteOutput4.Text = "输出"
            Button_remoteOutput5.Text = "输出"
            Button_remoteOutput6.Text = "输出"
            Button_remoteOutput7.Text = "输出"
            Button_remoteNoOutput1.Text = "不输"
            Button_remoteNoOutput2.Text = "不输"
            Button_remoteNoOutput3.Text = "不输"
            Button_remoteNoOutput4.Text = "不输"
            Button_remoteNoOutput5.Text = "不输"
            Button_remoteNoOutput6.Text = "不输"
            Button_remoteNoOutput7.Text = "不输"
            Label_name_InputPort1.Text = "輸入口 1"
            Label_name_InputPort2.Text = "輸入口 2"
            Label_name_InputPort3.Text = "輸入口 3"
            Label_name_InputPort4.Text = "輸入口 4"
            Label_name_InputPort5.Text = "輸入口 5"
            Label_name_EmergencyStop.Text = "緊急停機"
            GroupBox16.Text = "輸出口"
            Label_name_Output1.Text = "輸出口 1"
            Label_name_Output2.Text = "輸出口 2"
            Label_name_Output3.Text = "輸出口 3"
            Label_name_Output4.Text = "輸出口 4"
            Label_name_Output5.Text = "輸出口 5"
            Label_name_Output6.Text = "輸出口 6"
            Label_name_Output7.Text = "輸出口 7"
            Label_name_Output_Crank.Text = "起動繼電器輸出"
            GroupBox_availableMachineTime.Text = "本次开机"
            Label_name_tempGenKwh.Text = "电能"
            Label_name_tempRunTime.Text = "时间"
            GroupBox_accumulativeTotal.Text = "累計開機"
            Label_name_TotalRunTime.Text = "時間"
            Label_name_TotalGenKwh.Text = "电能"
            Label_name_totalStartTimes.Text = "次數"
            Label_name_totalLowBatVoltStartTime.Text = "累计充电时间"
            GroupBox_status.Text = "狀態及延時"
            Label_name_engineStatus.Text = "發電機狀態"
            Label_name_remoteStartStatus.Text = "遠程開機狀態"
            Label_name_lowBatVoltStart.Text = "电池欠压开机状态"
            Label_name_mainsStatus.Text = "市电状态"
            GroupBox_systemStatus.Text = "系统状态"
            Label_name_stopMode.Text = "系统在停机模式"
            Label_name_manulMode.Text = "系统在手动模式"
            Label_name_autoMode.Text = "系统在自动模式"
            Label_name_commonAlarm.Text = "公共报警指示灯"
            Label_name_commonWarn.Text = "公共警告指示灯"
            Label_name_commonShutdown.Text = "公共停机指示灯"
            Label_name_runLed.Text = "发动机运行指示灯"

        Else
            ' Taken for InitValue(1) = 1 and also for every value other than 0 and 2.
            GroupBox_engineInfo.Text = "Engine Information"
            Label_name_speed.Text = "Engine Speed"
            Label_name_battery.Text = "Battery Voltage"
            Label_name_charger.Text = "D+ Voltage"
            GroupBox_sensorInfo.Text = "Sensor Information"
            Label_name_sensor1.Text = Get_Sensor_String(1, 5, True)
            Label_name_sensor2.Text = Get_Sensor_String(2, 6, True)
            Label_name_sensor3.Text = Get_Sensor_String(3, 7, True)
            GroupBox_ECU.Text = "More Information"
            Label_name_collantTemperature.Text = "Coolant Temp."
            Label_name_oilPressure.Text = "Oil Pressure"
            Label_name_CoolantPress.Text = "Coolant Press."
            Label_name_fuelPress.Text = "Fuel Pressure"
            Label_name_TurboPress.Text = "Turbo Press."
            Label_name_InletTemp.Text = "Inlet Temp."
            Label_name_ExhaustTemp.Text = "Exhaust Temp."
            Label_name_CoolantLevel.Text = "Coolant Level"
            Label_name_fuelTemp.Text = "Fuel Temp."
            Label_name_oilTemp.Text = "Oil Temp."
            Label_name_FuelConsume.Text = "Fuel Consume"
            Label_name_totalFuelConsume.Text = "Total Consume"
            GroupBox_alarm.Text = "Alarms"
            Label_shutdownAlarm.Text = "Shutdown"
            Label_warnAlarm.Text = "Warn"
            GroupBox_InputPortStatus.Text = "Digital Inputs"
            Label_name_InputPort1.Text = "Input 1"
            Label_name_InputPort2.Text = "Input 2"
            Label_name_InputPort3.Text = "Input 3"
            Label_name_InputPort4.Text = "Input 4"
            Label_name_InputPort5.Text = "Input 5"
            Label_name_EmergencyStop.Text = "Emergency Stop"
            GroupBox16.Text = "Output"
            ' The Y buttons are handled by Button_MultiRemoteOutput_Click and the N buttons by
            ' Button_MultiRemoteNoOutput_Click, so changing these captions does not change what a
            ' click does.
            Button_remoteOutput1.Text = "  Y"
            Button_remoteOutput2.Text = "  Y"
            Button_remoteOutput3.Text = "  Y"
            Button_remoteOutput4.Text = "  Y"
            Button_remoteOutput5.Text = "  Y"
            Button_remoteOutput6.Text = "  Y"
            Button_remoteOutput7.Text = "  Y"
            Button_remoteNoOutput1.Text = "  N"
            Button_remoteNoOutput2.Text = "  N"
            Button_remoteNoOutput3.Text = "  N"
            Button_remoteNoOutput4.Text = "  N"
            Button_remoteNoOutput5.Text = "  N"
            Button_remoteNoOutput6.Text = "  N"
            Button_remoteNoOutput7.Text = "  N"
            Label_name_Output1.Text = "Output 1"
            Label_name_Output2.Text = "Output 2"
            Label_name_Output3.Text = "Output 3"
            Label_name_Output4.Text = "Output 4"
            Label_name_Output5.Text = "Output 5"
            Label_name_Output6.Text = "Output 6"
            Label_name_Output7.Text = "Output 7"
            Label_name_Output_Crank.Text = "Start Relay"
            GroupBox_availableMachineTime.Text = "Current Boot"
            Label_name_tempGenKwh.Text = "Energy"
            Label_name_tempRunTime.Text = "Time"
            GroupBox_accumulativeTotal.Text = "Accumulation Run"
            Label_name_TotalRunTime.Text = "Time"
            Label_name_TotalGenKwh.Text = "Energy"
            Label_name_totalStartTimes.Text = "Starts"
            Label_name_totalLowBatVoltStartTime.Text = "Total Charge Time"
            GroupBox_status.Text = "Status and Delay"
            Label_name_engineStatus.Text = "Gen Status"
            Label_name_remoteStartStatus.Text = "Remote Start"
            Label_name_lowBatVoltStart.Text = "Low Bat. Volt Start"
            Label_name_mainsStatus.Text = "Mains Status"
            GroupBox_systemStatus.Text = "Status"
            Label_name_stopMode.Text = "System In Stop Mode"
            Label_name_manulMode.Text = "System In Manu Mode"
            Label_name_autoMode.Text = "System In Auto Mode"
            Label_name_commonAlarm.Text = "Common Alarm"
            Label_name_commonWarn.Text = "Common Warning"
            Label_name_commonShutdown.Text = "Common Shutdown"
            Label_name_runLed.Text = "Engine Run Normal"

        End If

    End Sub

    ''' <summary>
    ''' Builds a programmable sensor's display name from ten registers and writes it to the matching
    ''' label. str chooses both the register block and the label, and only the three exact sensor
    ''' strings set a label. In each register, a byte below 250 is one character. A byte of 250 or
    ''' more starts a two-byte index into StrWord, OtherStrWord and LabelStrWord, taken as one
    ''' joined sequence.
    ''' </summary>
    Private Sub SensorName(ByVal str As String)
        Dim i As Byte = 0
        ' temp1 is the current register with its bytes swapped, temp2 holds a pending index lead
        ' byte (0 when none), temp4 collects the name, and temp5 holds the raw register and later
        ' the computed index.
        Dim temp1 As UShort = 0, temp2 As UShort = 0, temp4 As String
        Dim temp5 As UShort = 0
        temp4 = ""
        For i = 0 To 9
            If str = "可编程传感器1" Then
                ' The start register depends on which sensor is named, at ModConfig(545), 555 or
                ' 565 plus i. If str matches none of the three names, temp5 keeps its last value
                ' and no label is set below.
                temp5 = ModConfig(545 + i)
            ElseIf str = "可编程传感器2" Then
                temp5 = ModConfig(555 + i)
            ElseIf str = "可编程传感器3" Then
                temp5 = ModConfig(565 + i)
            End If
            ' Swaps the two bytes so the register's low byte is read first; for example, a
            ' register of &H4142 gives temp1 = &H4241, so "B" (&H42) is appended before "A"
            ' (&H41).
            temp1 = (temp5 And &HFF) * 256 + (temp5 >> 8)
            ' temp2 = 0 means the previous register did not leave an index half-finished; a
            ' nonzero temp2 is always 250 or more, because only lead bytes are stored in it.
            If temp2 = 0 Then
                ' 64000 is 250 * 256, so this tests whether the first byte is itself a lead byte,
                ' in which case the whole register is a single index.
                If temp1 >= 64000 Then
                    ' Removes the 250 offset: the first byte minus 250 is the high part and the
                    ' second byte is the low part. Example: temp1 = &HFA05 (64005) gives 0 * 256 +
                    ' 5 = 5, and &HFB03 gives 1 * 256 + 3 = 259.
                    temp5 = ((temp1 >> 8) - 250) * 256 + (temp1 And &HFF)
                    ' An index past the end of all three tables appends two spaces. Example with
                    ' StrWord of length 100 and OtherStrWord of length 50: index 120 reads
                    ' character 21 of OtherStrWord, and index 160 reads character 11 of
                    ' LabelStrWord.
                    If temp5 >= Len(StrWord) + Len(OtherStrWord) + Len(LabelStrWord) Then
                        temp4 += "  "
                    ElseIf temp5 >= Len(StrWord) + Len(OtherStrWord) Then
                        temp5 = temp5 - Len(StrWord) - Len(OtherStrWord)
                        ' Mid counts from 1, hence the +1 on the zero-based index.
                        temp4 += Mid(LabelStrWord, temp5 + 1, 1)
                    ElseIf temp5 >= Len(StrWord) Then
                        temp5 = temp5 - Len(StrWord)
                        temp4 += Mid(OtherStrWord, temp5 + 1, 1)
                    Else
                        temp4 += Mid(StrWord, temp5 + 1, 1)
                    End If
                Else
                    ' A first byte below 250 is used directly as a character code.
                    temp4 += Chr(temp1 >> 8)
                    ' A second byte of 250 or more cannot be completed inside this register, so it
                    ' waits in temp2 and is joined with the first byte of the next register. If it
                    ' sits in the tenth register, the loop ends and that pending index adds
                    ' nothing.
                    If (temp1 And &HFF) >= 250 Then
                        temp2 = temp1 And &HFF
                    Else
                        temp4 += Chr(temp1 And &HFF)
                        temp2 = 0
                    End If


                End If
            Else
                ' Completes an index split across two registers: the stored lead byte gives the
                ' high part and this register's first byte gives the low part. Example: a stored
                ' &HFB and temp1 = &H0342 give (251 - 250) * 256 + 3 = 259, and &H42 is then
                ' handled as the second byte below.
                temp5 = (temp2 - 250) * 256 + (temp1 >> 8)
                If temp5 >= Len(StrWord) + Len(OtherStrWord) Then
                    temp5 = temp5 - Len(StrWord) - Len(OtherStrWord)
                    temp4 += Mid(LabelStrWord, temp5 + 1, 1)
                ElseIf temp5 >= Len(StrWord) Then
                    temp5 = temp5 - Len(StrWord)
                    temp4 += Mid(OtherStrWord, temp5 + 1, 1)
                Else
                    temp4 += Mid(StrWord, temp5 + 1, 1)
                End If


                ' The second byte is handled exactly as on the plain-character path, so one
                ' register can finish one index and start another.
                If (temp1 And &HFF) >= 250 Then
                    temp2 = temp1 And &HFF
                Else
                    temp4 += Chr(temp1 And &HFF)
                    temp2 = 0
                End If


            End If
        Next
        ' Only leading spaces are trimmed from the decoded text. A name that trims to empty falls
        ' back to the built-in caption for the current language.
        If str = "可编程传感器1" Then
            If Len(LTrim(temp4)) = 0 Then
                ' Only 0, 1 and 2 are matched here, so any other InitValue(1) leaves the label
                ' unchanged, whereas Linguister treats such values as English.
                If InitValue(1) = 0 Then
                    Label_name_sensor1.Text = "可编程传感器1"
                ElseIf InitValue(1) = 2 Then
                    Label_name_sensor1.Text = "可編程傳感器1"
                ElseIf InitValue(1) = 1 Then
                    Label_name_sensor1.Text = "Configure Sensor 1"
                End If
            Else
                Label_name_sensor1.Text = LTrim(temp4)
            End If

        ElseIf str = "可编程传感器2" Then
            If Len(LTrim(temp4)) = 0 Then
                If InitValue(1) = 0 Then
                    Label_name_sensor2.Text = "可编程传感器2"
                ElseIf InitValue(1) = 2 Then
                    Label_name_sensor2.Text = "可編程傳感器2"
                ElseIf InitValue(1) = 1 Then
                    Label_name_sensor2.Text = "Configure Sensor 2"
                End If
            Else
                Label_name_sensor2.Text = LTrim(temp4)
            End If
        ElseIf str = "可编程传感器3" Then
            If Len(LTrim(temp4)) = 0 Then
                If InitValue(1) = 0 Then
                    Label_name_sensor3.Text = "可编程传感器3"
                ElseIf InitValue(1) = 2 Then
                    Label_name_sensor3.Text = "可編程傳感器3"
                ElseIf InitValue(1) = 1 Then
                    Label_name_sensor3.Text = "Configure Sensor 3"
                End If
            Else
                Label_name_sensor3.Text = LTrim(temp4)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets ToolTip1's text for pic to the string for the current language. It tests Language
    ''' rather than InitValue(1), and anything other than the two Chinese values gets str_E.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Language = _Language.简体中文 Then
            ToolTip1.SetToolTip(pic, str_C)

        ElseIf Language = _Language.繁体中文 Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)

        End If
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_shutdownAlarm.Click
        ' With nothing selected, SelectedItem is Nothing; this early exit keeps the ToString call
        ' below from throwing.
        If ListBox_shutdownAlarm.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Shows the selected alarm's text as a tooltip anchored to the list, so an entry wider
        ' than the list can still be read in full.
        ToolTip1.Show(ListBox_shutdownAlarm.SelectedItem.ToString, ListBox_shutdownAlarm)
    End Sub

    Private Sub ListBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_warnAlarm.Click
        ' Same guard and tooltip as the shutdown list, applied to the warning list.
        If ListBox_warnAlarm.SelectedIndex = -1 Then
            Exit Sub
        End If
        ToolTip1.Show(ListBox_warnAlarm.SelectedItem.ToString, ListBox_warnAlarm)
    End Sub

    ''' <summary>
    ''' Centres Panel1 horizontally when the form is wider than the panel; otherwise the panel is
    ''' pinned 10 pixels from the left. Example: a form width of 1200 and a panel width of 1000 give
    ''' Left = 100.
    ''' </summary>
    Private Sub Frm_GenStatus_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.Width > Panel1.Width Then
            ' The division gives a Double that is converted back to Integer for Left, so a half is
            ' rounded to even; for example, 201 / 2 = 100.5 becomes 100.
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            Panel1.Left = 10
        End If
    End Sub

    Private Sub Label_name_oilTemp_Click(sender As Object, e As EventArgs) Handles Label_name_oilTemp.Click

    End Sub

    ''' <summary>
    ''' One handler serves all seven Y buttons. It sends nothing itself: it sets RemoteContorlFlag
    ''' to 1 and stores the output's code in ComCmd.RemoteControl, from 17 for output 1 up to 23 for
    ''' output 7.
    ''' </summary>
    Private Sub Button_MultiRemoteOutput_Click(sender As Object, e As EventArgs) Handles Button_remoteOutput1.Click, Button_remoteOutput2.Click, Button_remoteOutput3.Click, Button_remoteOutput4.Click, Button_remoteOutput5.Click, Button_remoteOutput6.Click, Button_remoteOutput7.Click
        '< Summary>远程控键
        Dim btn As Button = DirectCast(sender, Button)
        ' The hand cursor is set on the clicked button at each click and stays set afterwards.
        btn.Cursor = Cursors.Hand

        ' Buttons are told apart by Name, so the seven buttons need distinct names. A sender whose
        ' name matches no case leaves both request values as they were.
        Select Case btn.Name
            Case Button_remoteOutput1.Name      '远程控制输出1bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 17
            Case Button_remoteOutput2.Name       '远程控制输出2bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 18
            Case Button_remoteOutput3.Name       '远程控制输出3bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 19
            Case Button_remoteOutput4.Name       '远程控制输出4bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 20
            Case Button_remoteOutput5.Name       '远程控制输出5bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 21
            Case Button_remoteOutput6.Name       '远程控制输出6bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 22
            Case Button_remoteOutput7.Name       '远程控制输出7bit
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 23
            Case Else
        End Select
        '</ Summary>
    End Sub

    ''' <summary>
    ''' Counterpart of Button_MultiRemoteOutput_Click, using the same codes 17 to 23 for outputs 1
    ''' to 7. The only difference between a Y request and an N request for the same output is
    ''' RemoteContorlFlag, which is 0 here.
    ''' </summary>
    Private Sub Button_MultiRemoteNoOutput_Click(sender As Object, e As EventArgs) Handles Button_remoteNoOutput1.Click, Button_remoteNoOutput2.Click, Button_remoteNoOutput3.Click, Button_remoteNoOutput4.Click, Button_remoteNoOutput5.Click, Button_remoteNoOutput6.Click, Button_remoteNoOutput7.Click
        '< Summary>远程控键
        Dim btn As Button = DirectCast(sender, Button)
        ' As in the Y handler, the hand cursor is set on each click and is not reset afterwards.
        btn.Cursor = Cursors.Hand

        ' Matching is again by Name, and an unmatched sender changes neither RemoteContorlFlag nor
        ' ComCmd.RemoteControl.
        Select Case btn.Name
            Case Button_remoteNoOutput1.Name    '远程不控制输出1bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 17
            Case Button_remoteNoOutput2.Name    '远程不控制输出2bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 18
            Case Button_remoteNoOutput3.Name     '远程不控制输出3bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 19
            Case Button_remoteNoOutput4.Name    '远程不控制输出4bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 20
            Case Button_remoteNoOutput5.Name     '远程不控制输出5bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 21
            Case Button_remoteNoOutput6.Name     '远程不控制输出6bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 22
            Case Button_remoteNoOutput7.Name    '远程不控制输出7bit
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 23
            Case Else
        End Select
        '</ Summary>
    End Sub


End Class
