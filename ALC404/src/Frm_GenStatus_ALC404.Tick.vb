' Shows a status screen that a timer keeps redrawing from data held in Define. Load sets
' ComCmd.ReadMonitorData and Define.ReadModdataCount, then saves the current input and output
' label captions. It then enables TmrDisplay and runs one tick straight away, and FormClosed
' clears ReadMonitorData again. Each tick takes one of two paths: when Define.ComData_Err is set
' it blanks every reading to "- - -", resets the lamps and disables the key panel; otherwise it
' redraws values, lamps, alarms and remote-control lamps from Define.ModConfig, BitData and
' RealTimeByteData. GetStrList turns the set bits of one byte into a list of alarm texts.
Partial Public Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    Private Sub Frm_GenStatus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the flag that the Load handler set to True, so the flag is on only while this
        ' screen is open.
        NorleNix.Common.ComCmd.ReadMonitorData = False
    End Sub

    ''' <summary>
    ''' The order matters: the language and init calls run first, the captions are then copied, and
    ''' only after that does the timer start, so no tick runs before InputStr and OutputStr are
    ''' filled.
    ''' </summary>
    Private Sub Frm_GenStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Linguister()
        Initial_Value.HGM_Action_Init()
        Initial_Value.AlarmName()
        ' Stays True until FormClosed resets it.
        NorleNix.Common.ComCmd.ReadMonitorData = True

        'Modbus Number
        Define.ReadModdataCount = 6

        ' Captions are copied after Linguister and the Initial_Value calls, so the arrays keep
        ' whatever texts the labels hold at this point; the error branch of the tick writes them
        ' back.
        InputStr(0) = Label_name_InputPort1.Text
        InputStr(1) = Label_name_InputPort2.Text
        InputStr(2) = Label_name_InputPort3.Text
        InputStr(3) = Label_name_InputPort4.Text
        InputStr(4) = Label_name_InputPort5.Text

        OutputStr(0) = Label_name_Output1.Text
        OutputStr(1) = Label_name_Output2.Text
        OutputStr(2) = Label_name_Output3.Text
        OutputStr(3) = Label_name_Output4.Text
        OutputStr(4) = Label_name_Output5.Text
        OutputStr(5) = Label_name_Output6.Text
        OutputStr(6) = Label_name_Output7.Text

        LabelShutdown = Label_shutdownAlarm.Text
        LabelAlarm = Label_warnAlarm.Text

        ' The handler is also called directly so the first redraw happens now instead of one timer
        ' interval later; passing Nothing is fine because the handler never reads sender or e.
        TmrDisplay.Enabled = True
        TmrDisplay_Tick(Nothing, Nothing)
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick

        ' Error path: every reading, lamp and key image goes back to a fixed idle look, so no
        ' stale values stay on screen while the data is in error.
        If Define.ComData_Err Then
            Label_value_speed.Text = ("- - -")
            Label_value_battery.Text = ("- - -")
            Label_value_charger.Text = ("- - -")

            SetInitEngineStrongInfo()

            Label_value_sensor1.Text = ("- - -")
            Label_value_sensor2.Text = ("- - -")
            Label_value_sensor3.Text = ("- - -")

            ' Puts back the captions saved at load time.
            Label_name_InputPort1.Text = (InputStr(0))
            Label_name_InputPort2.Text = (InputStr(1))
            Label_name_InputPort3.Text = (InputStr(2))
            Label_name_InputPort4.Text = (InputStr(3))
            Label_name_InputPort5.Text = (InputStr(4))

            PictureBox_InputPort1.Image = My.Resources.开关_断
            PictureBox_InputPort2.Image = My.Resources.开关_断
            PictureBox_InputPort3.Image = My.Resources.开关_断
            PictureBox_InputPort4.Image = My.Resources.开关_断
            PictureBox_InputPort5.Image = My.Resources.开关_断

            Label_name_Output1.Text = (OutputStr(0))
            Label_name_Output2.Text = (OutputStr(1))
            Label_name_Output3.Text = (OutputStr(2))
            Label_name_Output4.Text = (OutputStr(3))
            Label_name_Output5.Text = (OutputStr(4))
            Label_name_Output6.Text = (OutputStr(5))
            Label_name_Output7.Text = (OutputStr(6))

            PictureBox_Output1.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output2.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output3.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output4.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output5.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output6.Image = My.Resources.Resources.Green_Ulight
            PictureBox_Output7.Image = My.Resources.Resources.Green_Ulight

            Label_value_tempRunTime.Text = ("- - -")
            Label_value_tempGenKwh.Text = ("- - -")

            Label_value_TotalRunTime.Text = ("- - -")
            Label_value_TotalGenKwh.Text = ("- - -")
            Label_value_totalStartTimes.Text = ("- - -")
            Label_value_totalLowBatVoltStartTime.Text = ("- - -")

            PictureBox_stopMode.Image = My.Resources.Resources.Green_Ulight
            PictureBox_manulMode.Image = My.Resources.Resources.Green_Ulight
            PictureBox_autoMode.Image = My.Resources.Resources.Green_Ulight

            PictureBox_commonAlarm.Image = My.Resources.Resources.Red_Ulight
            PictureBox_commonWarn.Image = My.Resources.Resources.Yellow_Ulight
            PictureBox_commonShutdown.Image = My.Resources.Resources.Red_Ulight
            PictureBox_runLed.Image = My.Resources.Resources.Green_Ulight

            ' The alarm captions and lists are hidden, not cleared.
            Label_shutdownAlarm.Visible = False
            ListBox_shutdownAlarm.Visible = False
            Label_warnAlarm.Visible = False
            ListBox_warnAlarm.Visible = False

            ' Disabling the panel also blocks its child controls; remoteControl enables it again
            ' on the next tick without an error.
            Panel_Key.Enabled = False

            PictureBox_key_lightOn.Image = My.Resources.Resources.Light_TurnOn
            PictureBox_key_lightOff.Image = My.Resources.Resources.Light_TurnOff
            PictureBox_key_start.Image = My.Resources.Resources.start
            PictureBox_key_manu.Image = My.Resources.Resources.manual
            PictureBox_key_stop.Image = My.Resources.Resources._stop

            PictureBox_led_autoRemoteStart.Image = My.Resources.Resources.Led_Q_gray
            PictureBox_led_autoScheduledStart.Image = My.Resources.Resources.Led_Q_gray
            PictureBox_led_autoSunsetStart.Image = My.Resources.Resources.Led_Q_gray
            PictureBox_led_manu.Image = My.Resources.Resources.Led_Q_gray
            PictureBox_led_stop.Image = My.Resources.Resources.Led_Q_gray

            Label_value_engineStatus.Visible = False
            Label_value_remoteStartStatus.Visible = False
            Label_value_lowBatVoltStart.Visible = False
            Label_value_mainsStatus.Visible = False
        Else
            ' One ModConfig slot per output, seven apart: 303, 310, 317, 324, 331, 338, 345 for
            ' outputs 1 to 7. A pair of buttons is shown only while its slot holds 87. The Else
            ' branch hides them again, so the buttons follow configuration changes on every tick.
            If Define.ModConfig(303) = 87 Then
                Button_remoteOutput1.Visible = True
                Button_remoteNoOutput1.Visible = True
            Else
                Button_remoteOutput1.Visible = False
                Button_remoteNoOutput1.Visible = False
            End If

            If Define.ModConfig(310) = 87 Then
                Button_remoteOutput2.Visible = True
                Button_remoteNoOutput2.Visible = True
            Else
                Button_remoteOutput2.Visible = False
                Button_remoteNoOutput2.Visible = False
            End If

            If Define.ModConfig(317) = 87 Then
                Button_remoteOutput3.Visible = True
                Button_remoteNoOutput3.Visible = True
            Else
                Button_remoteOutput3.Visible = False
                Button_remoteNoOutput3.Visible = False
            End If

            If Define.ModConfig(324) = 87 Then
                Button_remoteOutput4.Visible = True
                Button_remoteNoOutput4.Visible = True
            Else
                Button_remoteOutput4.Visible = False
                Button_remoteNoOutput4.Visible = False
            End If

            If Define.ModConfig(331) = 87 Then
                Button_remoteOutput5.Visible = True
                Button_remoteNoOutput5.Visible = True
            Else
                Button_remoteOutput5.Visible = False
                Button_remoteNoOutput5.Visible = False
            End If

            If Define.ModConfig(338) = 87 Then
                Button_remoteOutput6.Visible = True
                Button_remoteNoOutput6.Visible = True
            Else
                Button_remoteOutput6.Visible = False
                Button_remoteNoOutput6.Visible = False
            End If

            If Define.ModConfig(345) = 87 Then
                Button_remoteOutput7.Visible = True
                Button_remoteNoOutput7.Visible = True
            Else
                Button_remoteOutput7.Visible = False
                Button_remoteNoOutput7.Visible = False
            End If

            ' Each helper redraws its own block of the screen from the current Define data.
            engineInformation()
            engineStrongInformation()
            sensorInformation()
            InputOutput()
            totalRunInformation()

            ' Bits 3, 2 and 1 of BitData(2) drive the stop, manual and auto lamps.
            Common.LedDisplayN_Green(Me.PictureBox_stopMode, Define.BitData(2), 3)
            Common.LedDisplayN_Green(Me.PictureBox_manulMode, Define.BitData(2), 2)
            Common.LedDisplayN_Green(Me.PictureBox_autoMode, Define.BitData(2), 1)

            ' Bits 0, 1 and 2 of BitData(0) drive the common alarm, warning and shutdown lamps,
            ' and bit 0 of BitData(28) drives the run lamp.
            Common.LedDisplayN_Red(Me.PictureBox_commonAlarm, Define.BitData(0), 0)
            Common.LedDisplayN_Yellow(Me.PictureBox_commonWarn, Define.BitData(0), 1)
            Common.LedDisplayN_Red(Me.PictureBox_commonShutdown, Define.BitData(0), 2)
            Common.LedDisplayN_Green(Me.PictureBox_runLed, Define.BitData(28), 0)

            warnAndShutdownAlarm()

            ' Runs on every tick without an error, so Panel_Key is enabled again as soon as
            ' ComData_Err clears.
            remoteControl()

            engineStatusAndDelay()
        End If
    End Sub

    ''' <summary>
    ''' All five lamps read the same byte, RealTimeByteData(2). Bit 4 drives the remote start lamp,
    ''' bit 5 scheduled start, bit 6 sunset start, bit 2 manual and bit 3 stop. Each lamp is red
    ''' when BitByteN reports its bit and gray otherwise. Bits 0, 1 and 7 are not used here.
    ''' </summary>
    Private Sub remoteControl()
        Me.Panel_Key.Enabled = True

        If NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(2), 4) Then
            PictureBox_led_autoRemoteStart.Image = My.Resources.Led_Q_red
        Else
            PictureBox_led_autoRemoteStart.Image = My.Resources.Led_Q_gray
        End If

        If NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(2), 5) Then
            PictureBox_led_autoScheduledStart.Image = My.Resources.Led_Q_red
        Else
            PictureBox_led_autoScheduledStart.Image = My.Resources.Led_Q_gray
        End If

        If NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(2), 6) Then
            PictureBox_led_autoSunsetStart.Image = My.Resources.Led_Q_red
        Else
            PictureBox_led_autoSunsetStart.Image = My.Resources.Led_Q_gray
        End If

        If NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(2), 2) Then
            PictureBox_led_manu.Image = My.Resources.Led_Q_red
        Else
            PictureBox_led_manu.Image = My.Resources.Led_Q_gray
        End If

        If NorleNix.SharedFun.BitByteN(Define.RealTimeByteData(2), 3) Then
            PictureBox_led_stop.Image = My.Resources.Led_Q_red
        Else
            PictureBox_led_stop.Image = My.Resources.Led_Q_gray
        End If
    End Sub

    ''' <summary>
    ''' For each bit number from startID to endID, inclusive, that BitByteN reports set in DataB,
    ''' this appends the text from Initial_Value.GetAlarmString, passing the three text arrays and
    ''' FlexFlag. Texts are appended in ascending bit order, and StrList is not cleared first, so
    ''' the caller decides whether earlier entries stay. For example, startID 0 and endID 3 with
    ''' bits 1 and 3 set adds two texts, bit 1 first. If startID is greater than endID, nothing is
    ''' added.
    ''' </summary>
    Private Sub GetStrList(ByRef StrList As List(Of String), ByVal DataB As Byte, ByVal startID As Byte, ByVal endID As Byte,
                           ByVal Str_C() As String,
                           ByVal Str_TW() As String,
                           ByVal Str_E() As String,
                           Optional ByVal FlexFlag As Integer = -1)

        ' i is a Byte, matching the startID and endID range and the bit-number argument passed to
        ' BitByteN.
        Dim i As Byte
        For i = startID To endID
            If NorleNix.SharedFun.BitByteN(DataB, i) Then StrList.Add(Initial_Value.GetAlarmString(i, Str_C, Str_TW, Str_E, FlexFlag))
        Next
    End Sub
End Class
