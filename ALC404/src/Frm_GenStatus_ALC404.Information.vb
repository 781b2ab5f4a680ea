' Refreshes the generator status form's alarm, I/O, run-total, sensor and engine panels from
' shared arrays: RealTimeByteData, RealTimeData, ModConfig, IndataConfig and InitValue. Each
' private Sub redraws one panel and reads these arrays without changing them, so the Subs can run
' in any order. warnAndShutdownAlarm keeps its own state between calls in ShutDownList, AlarmList
' and the label colours, so it must be called repeatedly for its labels to flash. ComData_Err and
' Com_Err decide whether live text or placeholder text is shown, but some fields and pictures are
' refreshed in either case.
Imports ALC404.Common
Imports NorleNix
Partial Public Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds both fault lists from scratch on every call, then shows each list with a count
    ''' label that flashes. A list with no entries hides its label and list box.
    ''' </summary>
    Private Sub warnAndShutdownAlarm()
        ShutDownList.Clear()
        AlarmList.Clear()

        ' The language is set before any GetStrList call, so that it can apply to the text each
        ' call picks from the _C, _TW and _E tables.
        NorleNix.Common.Language = CInt(InitValue(1))

        ' Each call passes one status byte, the range 0 to 7, three parallel text tables and a
        ' last argument. That argument is -1 for most bytes and equals the byte's own index for
        ' bytes 6, 7, 8 and 12. Bytes 4 to 13 feed the shutdown list.
        GetStrList(ShutDownList, RealTimeByteData(4), 0, 7, ShutDown1_C, ShutDown1_TW, ShutDown1_E, -1)
        GetStrList(ShutDownList, RealTimeByteData(5), 0, 7, ShutDown2_C, ShutDown2_TW, ShutDown2_E, -1)
        GetStrList(ShutDownList, RealTimeByteData(6), 0, 7, ShutDown3_C, ShutDown3_TW, ShutDown3_E, 6)
        GetStrList(ShutDownList, RealTimeByteData(7), 0, 7, ShutDown4_C, ShutDown4_TW, ShutDown4_E, 7)
        GetStrList(ShutDownList, RealTimeByteData(8), 0, 7, ShutDown5_C, ShutDown5_TW, ShutDown5_E, 8)
        GetStrList(ShutDownList, RealTimeByteData(9), 0, 7, ShutDown6_C, ShutDown6_TW, ShutDown6_E, -1)
        GetStrList(ShutDownList, RealTimeByteData(10), 0, 7, ShutDown7_C, ShutDown7_TW, ShutDown7_E, -1)
        GetStrList(ShutDownList, RealTimeByteData(11), 0, 7, ShutDown8_C, ShutDown8_TW, ShutDown8_E, -1)
        GetStrList(ShutDownList, RealTimeByteData(12), 0, 7, elecTripShutDown1_C, elecTripShutDown1_TW, elecTripShutDown1_E, 12)
        GetStrList(ShutDownList, RealTimeByteData(13), 0, 7, elecTripShutDown2_C, elecTripShutDown2_TW, elecTripShutDown2_E, -1)


        ' Bytes 14 to 23 feed the warning list in the same way, with the byte index passed for
        ' bytes 16, 18 and 19.
        GetStrList(AlarmList, RealTimeByteData(14), 0, 7, Alarm1_C, Alarm1_TW, Alarm1_E, -1)
        GetStrList(AlarmList, RealTimeByteData(15), 0, 7, Alarm2_C, Alarm2_TW, Alarm2_E, -1)
        GetStrList(AlarmList, RealTimeByteData(16), 0, 7, Alarm3_C, Alarm3_TW, Alarm3_E, 16)
        GetStrList(AlarmList, RealTimeByteData(17), 0, 7, Alarm4_C, Alarm4_TW, Alarm4_E, -1)
        GetStrList(AlarmList, RealTimeByteData(18), 0, 7, Alarm5_C, Alarm5_TW, Alarm5_E, 18)
        GetStrList(AlarmList, RealTimeByteData(19), 0, 7, Alarm6_C, Alarm6_TW, Alarm6_E, 19)
        GetStrList(AlarmList, RealTimeByteData(20), 0, 7, Alarm7_C, Alarm7_TW, Alarm7_E, -1)
        GetStrList(AlarmList, RealTimeByteData(21), 0, 7, Alarm8_C, Alarm8_TW, Alarm8_E, -1)
        GetStrList(AlarmList, RealTimeByteData(22), 0, 7, Alarm9_C, Alarm9_TW, Alarm9_E, -1)
        GetStrList(AlarmList, RealTimeByteData(23), 0, 7, Alarm10_C, Alarm10_TW, Alarm10_E, -1)

        If ShutDownList.Count = 0 Then
            Label_shutdownAlarm.Visible = False
            ListBox_shutdownAlarm.Visible = False
        Else
            Label_shutdownAlarm.Visible = True
            ListBox_shutdownAlarm.Visible = True
            ' The list box is refilled only when its contents differ from the list. This avoids
            ' clearing it on every refresh while the faults stay the same.
            If ShutDownList.Count <> ListBox_shutdownAlarm.Items.Count Then
                ListBox_shutdownAlarm.Items.Clear()
                ListBox_shutdownAlarm.Items.AddRange(ShutDownList.ToArray)
            Else
                ' When the counts match, items are compared one by one. After a mismatch causes a
                ' refill, the remaining items match, so the refill happens at most once per call.
                For ii = 0 To ShutDownList.Count - 1
                    If ShutDownList.Item(ii) <> ListBox_shutdownAlarm.Items(ii).ToString Then
                        ListBox_shutdownAlarm.Items.Clear()
                        ListBox_shutdownAlarm.Items.AddRange(ShutDownList.ToArray)
                    End If
                Next
            End If
            ' The label reads as the LabelShutdown text followed by the count, e.g. three
            ' shutdowns give LabelShutdown & "(3)".
            Label_shutdownAlarm.Text = LabelShutdown & "(" & ShutDownList.Count & ")"

            ' The colours swap on every call: red background with white text, then white
            ' background with red text. Repeated refreshes therefore make the label flash while
            ' any shutdown is active.
            If Label_shutdownAlarm.BackColor = Color.Red Then
                Label_shutdownAlarm.BackColor = Color.White
                Label_shutdownAlarm.ForeColor = Color.Red

            Else
                Label_shutdownAlarm.BackColor = Color.Red
                Label_shutdownAlarm.ForeColor = Color.White
            End If
        End If

        If AlarmList.Count = 0 Then
            Label_warnAlarm.Visible = False
            ListBox_warnAlarm.Visible = False
        Else
            Label_warnAlarm.Visible = True
            ListBox_warnAlarm.Visible = True
            If AlarmList.Count <> ListBox_warnAlarm.Items.Count Then
                ListBox_warnAlarm.Items.Clear()
                ListBox_warnAlarm.Items.AddRange(AlarmList.ToArray)
            Else
                For ii = 0 To AlarmList.Count - 1
                    If AlarmList.Item(ii) <> ListBox_warnAlarm.Items(ii).ToString Then
                        ListBox_warnAlarm.Items.Clear()
                        ListBox_warnAlarm.Items.AddRange(AlarmList.ToArray)
                    End If
                Next
            End If
            Label_warnAlarm.Text = LabelAlarm & "(" & AlarmList.Count & ")"


            ' Warnings flash the same way, between a yellow and a white background, with black
            ' text in both states.
            If Label_warnAlarm.BackColor = Color.Yellow Then
                Label_warnAlarm.BackColor = Color.White
                Label_warnAlarm.ForeColor = Color.Black
            Else
                Label_warnAlarm.BackColor = Color.Yellow
                Label_warnAlarm.ForeColor = Color.Black
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the names of five input ports and seven outputs, then their state pictures.
    ''' Check_MonitoringControl runs first.
    ''' </summary>
    Private Sub InputOutput()
        Check_MonitoringControl()

        GensACSystem = ModConfig(98)
        ' On either communication error, the labels get fixed port names in the language chosen by
        ' InitValue(1): 0 gives simplified Chinese, 2 traditional Chinese, 1 English. Any other
        ' value leaves the labels unchanged.
        If ComData_Err Or Com_Err Then
            If InitValue(1) = 0 Then
                Label_name_InputPort1.Text = "输入口 1"
                Label_name_InputPort2.Text = "输入口 2"
                Label_name_InputPort3.Text = "输入口 3"
                Label_name_InputPort4.Text = "输入口 4"
                Label_name_InputPort5.Text = "输入口 5"
                Label_name_Output1.Text = "输出口 1"
                Label_name_Output2.Text = "输出口 2"
                Label_name_Output3.Text = "输出口 3"
                Label_name_Output4.Text = "输出口 4"
                Label_name_Output5.Text = "输出口 5"
                Label_name_Output6.Text = "输出口 6"
                Label_name_Output7.Text = "输出口 7"
            ElseIf InitValue(1) = 2 Then
                Label_name_InputPort1.Text = "輸入口 1"
                Label_name_InputPort2.Text = "輸入口 2"
                Label_name_InputPort3.Text = "輸入口 3"
                Label_name_InputPort4.Text = "輸入口 4"
                Label_name_InputPort5.Text = "輸入口 5"
                Label_name_Output1.Text = "輸出口 1"
                Label_name_Output2.Text = "輸出口 2"
                Label_name_Output3.Text = "輸出口 3"
                Label_name_Output4.Text = "輸出口 4"
                Label_name_Output5.Text = "輸出口 5"
                Label_name_Output6.Text = "輸出口 6"
                Label_name_Output7.Text = "輸出口 7"
            ElseIf InitValue(1) = 1 Then
                Label_name_InputPort1.Text = "Input 1"
                Label_name_InputPort2.Text = "Input 2"
                Label_name_InputPort3.Text = "Input 3"
                Label_name_InputPort4.Text = "Input 4"
                Label_name_InputPort5.Text = "Input 5"
                Label_name_Output1.Text = "Output 1"
                Label_name_Output2.Text = "Output 2"
                Label_name_Output3.Text = "Output 3"
                Label_name_Output4.Text = "Output 4"
                Label_name_Output5.Text = "Output 5"
                Label_name_Output6.Text = "Output 6"
                Label_name_Output7.Text = "Output 7"
            End If
        Else
            ' With valid data, each name comes from a configured string. Input starting offsets go
            ' up by 6 (273, 279 … 297) and output offsets by 7 (303, 310 … 345), and each is
            ' paired with a port index from 0.
            Label_name_InputPort1.Text = "1  " & Get_Input_String(273, 0, True)
            Label_name_InputPort2.Text = "2  " & Get_Input_String(279, 1, True)
            Label_name_InputPort3.Text = "3  " & Get_Input_String(285, 2, True)
            Label_name_InputPort4.Text = "4  " & Get_Input_String(291, 3, True)
            Label_name_InputPort5.Text = "5  " & Get_Input_String(297, 4, True)
            Label_name_Output1.Text = "1  " & Get_Output_String(303, 0, True)
            Label_name_Output2.Text = "2  " & Get_Output_String(310, 1, True)
            Label_name_Output3.Text = "3  " & Get_Output_String(317, 2, True)
            Label_name_Output4.Text = "4  " & Get_Output_String(324, 3, True)
            Label_name_Output5.Text = "5  " & Get_Output_String(331, 4, True)
            Label_name_Output6.Text = "6  " & Get_Output_String(338, 5, True)
            Label_name_Output7.Text = "7  " & Get_Output_String(345, 6, True)
        End If

        ' The pictures are updated even when there is a communication error. Inputs use byte 26
        ' with indexes 0 to 4, and outputs use byte 27 with indexes 1 to 7.
        SetInputPic(RealTimeByteData(26), 0, PictureBox_InputPort1)
        SetInputPic(RealTimeByteData(26), 1, PictureBox_InputPort2)
        SetInputPic(RealTimeByteData(26), 2, PictureBox_InputPort3)
        SetInputPic(RealTimeByteData(26), 3, PictureBox_InputPort4)
        SetInputPic(RealTimeByteData(26), 4, PictureBox_InputPort5)
        SetOutputPic(RealTimeByteData(27), 1, PictureBox_Output1)
        SetOutputPic(RealTimeByteData(27), 2, PictureBox_Output2)
        SetOutputPic(RealTimeByteData(27), 3, PictureBox_Output3)
        SetOutputPic(RealTimeByteData(27), 4, PictureBox_Output4)
        SetOutputPic(RealTimeByteData(27), 5, PictureBox_Output5)
        SetOutputPic(RealTimeByteData(27), 6, PictureBox_Output6)
        SetOutputPic(RealTimeByteData(27), 7, PictureBox_Output7)
        ' Index 0 of output byte 27 drives the crank picture rather than a numbered output.
        SetOutputPic(RealTimeByteData(27), 0, PictureBox_Output_Crank)
    End Sub

    ''' <summary>
    ''' Fills the run-time, energy and start-count totals, with "---" in each while ComData_Err is
    ''' set.
    ''' </summary>
    Private Sub totalRunInformation()
        Dim strTemp As String
        If ComData_Err Then
            Label_value_tempRunTime.Text = "---"
            Label_value_tempGenKwh.Text = "---"
            Label_value_TotalRunTime.Text = "---"
            Label_value_TotalGenKwh.Text = "---"
            Label_value_totalStartTimes.Text = "---"
        Else
            ' Each large value is split over two words as high*10000 + low, e.g. 2 and 345 give
            ' 20345. Two fields follow, each padded to two digits and separated by a colon.
            strTemp = Format(RealTimeData(138) * 10000 + RealTimeData(139), "#0")
            strTemp = strTemp & ":" & Format(RealTimeData(140), "00")
            strTemp = strTemp & ":" & Format(RealTimeData(141), "00")
            Label_value_tempRunTime.Text = strTemp

            ' Energy is stored in tenths, e.g. 1 and 2345 give 12345 / 10 = 1234.5 kWh.
            strTemp = Format((RealTimeData(142) * 10000 + RealTimeData(143)) / 10, "0.0")
            Label_value_tempGenKwh.Text = strTemp & " kWh"

            strTemp = Format(RealTimeData(107) * 10000 + RealTimeData(108), "#0")
            strTemp = strTemp & ":" & Format(RealTimeData(109), "00")
            strTemp = strTemp & ":" & Format(RealTimeData(110), "00")
            Label_value_TotalRunTime.Text = strTemp

            strTemp = Format((RealTimeData(111) * 10000 + RealTimeData(112)) / 10, "0.0")
            Label_value_TotalGenKwh.Text = strTemp & " kWh"

            strTemp = Format(RealTimeData(113) * 10000 + RealTimeData(114), "#0")
            Label_value_totalStartTimes.Text = strTemp
        End If

        ' This part runs whether or not ComData_Err is set. A zero shows as "0min ", and any other
        ' value is multiplied by 60 and passed to Common.DisTime, e.g. 5 becomes 300.
        If RealTimeData(137) = 0 Then
            Label_value_totalLowBatVoltStartTime.Text = CUInt(RealTimeData(137)) & "min "
        Else
            Label_value_totalLowBatVoltStartTime.Text = Common.DisTime(CUInt(RealTimeData(137) * 60), 1)
        End If

        ' Whether the low-battery start-time pair is visible depends on RealTimeData(135), not on
        ' the value shown from RealTimeData(137).
        If RealTimeData(135) > 0 Then
            Label_name_totalLowBatVoltStartTime.Visible = True
            Label_value_totalLowBatVoltStartTime.Visible = True
        Else
            Label_name_totalLowBatVoltStartTime.Visible = False
            Label_value_totalLowBatVoltStartTime.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Three sensor slots follow the same pattern with their own ModConfig entries: enable flags
    ''' 166, 202 and 238, type codes 165, 201 and 237, and readings from RealTimeData 82, 84 and 86.
    ''' </summary>
    Private Sub sensorInformation()
        ' When the slot is off, only Enabled is cleared, so both labels keep whatever text they
        ' last had.
        If ModConfig(166) = 0 Then
            Label_name_sensor1.Enabled = False
            Label_value_sensor1.Enabled = False
        Else
            Label_name_sensor1.Text = Get_Sensor_String(1, 5, True)
            ' Type code 1 gives a temperature, 2 a pressure and 3 a level. Code 0 or any unknown
            ' code greys out the slot and shows "- - -".
            Select Case ModConfig(165)
                Case 0
                    Label_name_sensor1.Enabled = False
                    Label_value_sensor1.Enabled = False
                    Label_value_sensor1.Text = "- - -"
                Case 1
                    Label_name_sensor1.Enabled = True
                    Label_value_sensor1.Enabled = True
                    Label_value_sensor1.Text = SharedFun.GetTempValue(RealTimeData(82), 0)
                Case 2
                    Label_name_sensor1.Enabled = True
                    Label_value_sensor1.Enabled = True
                    Label_value_sensor1.Text = SharedFun.GetPressValue(RealTimeData(82), 0)
                Case 3
                    Label_name_sensor1.Enabled = True
                    Label_value_sensor1.Enabled = True
                    ' A level reading is shown as fuel tank volume only when ModConfig(78) is 1
                    ' and ModConfig(76) names this slot (1 here, 2 and 3 below). In that case
                    ' ModConfig(79) is passed along. Otherwise a plain level is shown.
                    If ModConfig(78) = 1 And ModConfig(76) = 1 Then
                        Label_value_sensor1.Text = SharedFun.GetLevel_FuelTankVolumeValue(RealTimeData(82), ModConfig(79), 0)
                    Else
                        Label_value_sensor1.Text = SharedFun.GetLevelValue(RealTimeData(82))
                    End If
                Case Else
                    Label_name_sensor1.Enabled = False
                    Label_value_sensor1.Enabled = False
                    Label_value_sensor1.Text = "- - -"
            End Select
        End If

        ' Slot 2 follows slot 1's rules with entries 202, 201 and reading 84.
        If ModConfig(202) = 0 Then
            Label_name_sensor2.Enabled = False
            Label_value_sensor2.Enabled = False
        Else
            Label_name_sensor2.Text = Get_Sensor_String(2, 6, True)
            Select Case ModConfig(201)
                Case 0
                    Label_name_sensor2.Enabled = False
                    Label_value_sensor2.Enabled = False
                    Label_value_sensor2.Text = "- - -"
                Case 1
                    Label_name_sensor2.Enabled = True
                    Label_value_sensor2.Enabled = True
                    Label_value_sensor2.Text = SharedFun.GetTempValue(RealTimeData(84), 0)
                Case 2
                    Label_name_sensor2.Enabled = True
                    Label_value_sensor2.Enabled = True
                    Label_value_sensor2.Text = SharedFun.GetPressValue(RealTimeData(84), 0)
                Case 3
                    Label_name_sensor2.Enabled = True
                    Label_value_sensor2.Enabled = True
                    If ModConfig(78) = 1 And ModConfig(76) = 2 Then
                        Label_value_sensor2.Text = SharedFun.GetLevel_FuelTankVolumeValue(RealTimeData(84), ModConfig(79), 0)
                    Else
                        Label_value_sensor2.Text = SharedFun.GetLevelValue(RealTimeData(84))
                    End If
                Case Else
                    Label_name_sensor2.Enabled = False
                    Label_value_sensor2.Enabled = False
                    Label_value_sensor2.Text = "- - -"
            End Select
        End If


        ' Slot 3 follows slot 1's rules with entries 238, 237 and reading 86.
        If ModConfig(238) = 0 Then
            Label_name_sensor3.Enabled = False
            Label_value_sensor3.Enabled = False
        Else
            Label_name_sensor3.Text = Get_Sensor_String(3, 7, True)
            Select Case ModConfig(237)
                Case 0
                    Label_name_sensor3.Enabled = False
                    Label_value_sensor3.Enabled = False
                    Label_value_sensor3.Text = "- - -"
                Case 1
                    Label_name_sensor3.Enabled = True
                    Label_value_sensor3.Enabled = True
                    Label_value_sensor3.Text = SharedFun.GetTempValue(RealTimeData(86), 0)
                Case 2
                    Label_name_sensor3.Enabled = True
                    Label_value_sensor3.Enabled = True
                    Label_value_sensor3.Text = SharedFun.GetPressValue(RealTimeData(86), 0)
                Case 3
                    Label_name_sensor3.Enabled = True
                    Label_value_sensor3.Enabled = True
                    If ModConfig(78) = 1 And ModConfig(76) = 3 Then
                        Label_value_sensor3.Text = SharedFun.GetLevel_FuelTankVolumeValue(RealTimeData(86), ModConfig(79), 0)
                    Else
                        Label_value_sensor3.Text = SharedFun.GetLevelValue(RealTimeData(86))
                    End If
                Case Else
                    Label_name_sensor3.Enabled = False
                    Label_value_sensor3.Enabled = False
                    Label_value_sensor3.Text = "- - -"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' When IndataConfig(19) is zero, the ECU group is disabled and SetInitEngineStrongInfo resets
    ''' it. Otherwise every field is rewritten on each call from the RealTimeData indexes in the
    ''' comments below.
    ''' </summary>
    Private Sub engineStrongInformation()
        If IndataConfig(19) = 0 Then 'ECU无效
            GroupBox_ECU.Enabled = False
            SetInitEngineStrongInfo()
        Else
            ' Temperature and pressure fields pass 1 as the second argument to the SharedFun
            ' formatters, whereas sensorInformation passes 0. The fuel totals are read from
            ' indexes 68 to 70, with 70 and 69 passed to CU16toInt32 in that order.
            GroupBox_ECU.Enabled = True

            'ECU 发动机温度
            Label_value_collantTemperature.Text = SharedFun.GetTempValue(RealTimeData(93), 1)

            'ECU 机油压力
            Label_value_oilPressure.Text = SharedFun.GetPressValue(RealTimeData(91), 1)

            '水压
            Label_value_CoolantPress.Text = SharedFun.GetPressValue(RealTimeData(62), 1)

            '油压
            Label_value_fuelPress.Text = SharedFun.GetPressValue(RealTimeData(63), 1)

            '增压压力
            Label_value_TurboPress.Text = SharedFun.GetPressValue(RealTimeData(67), 1)

            '進氣溫度
            Label_value_InletTemp.Text = SharedFun.GetTempValue(RealTimeData(65), 1)
            '排氣溫度
            Label_value_ExhaustTemp.Text = SharedFun.GetTempValue(RealTimeData(66), 1)
            '水位 %
            Label_value_CoolantLevel.Text = SharedFun.GetLevelValue(RealTimeData(60))
            '燃油温度
            Label_value_fuelTemp.Text = SharedFun.GetTempValue(RealTimeData(64), 1)

            '机油温度
            Label_value_oilTemp.Text = SharedFun.GetTempValue(RealTimeData(61), 1)
            '油耗率  L/hr
            Label_value_FuelConsume.Text = SharedFun.GetMonitorValue(RealTimeData(68), 1, -1) & " L/h"
            '累计油耗
            Label_value_totalFuelConsume.Text = SharedFun.CU16toInt32(RealTimeData(70), RealTimeData(69)) & " L"

        End If
    End Sub

    ''' <summary>
    ''' Speed, battery and charger voltages are written on every call, regardless of the error flags
    ''' or the ECU setting.
    ''' </summary>
    Private Sub engineInformation()
        ' GetMonitorValue takes a different second argument per field: -1 for speed and 1 for both
        ' voltages. The unit suffix is added here.
        Label_value_speed.Text = SharedFun.GetMonitorValue(RealTimeData(94), -1, 0) & " r/min"
        Label_value_battery.Text = SharedFun.GetMonitorValue(RealTimeData(95), 1, 0) & " V"
        Label_value_charger.Text = SharedFun.GetMonitorValue(RealTimeData(96), 1, 0) & " V"
    End Sub


End Class
