''' <summary>
''' Calibrates a controller's sensor, voltage, current and power-factor readings against target
''' values the user types in. A display timer copies live readings from RealTimeData and stored
''' coefficients from JZSJData into two parallel 16-slot arrays, and shows the formatted readings.
''' Each Set button works out a new coefficient from the typed target, the current coefficient and
''' the live reading, checks its range, and places it in the shared JZDataBuf. A write is requested
''' by storing a value in ComCmd.WriteJZData and setting WorkNum to 8. Every handler returns early
''' while WriteJZData differs from Nothing, so a new request cannot replace a pending one. LoadData
''' must allocate both arrays before the timer's Tick indexes them.
''' </summary>
Public Class Frm_Calibrate_VoltCurrent
    ''' <summary>
    ''' Holds live readings. The tick fills only Sensor, and Sensor(i) describes the same channel as
    ''' RXishu.Sensor(i), so the two arrays must stay index-aligned.
    ''' </summary>
    Structure ReadValue
        Dim Sensor() As UInt16
        Dim Sensor_exp() As UInt16
        Dim Sensor_exp1() As UInt16
    End Structure
    ''' <summary>
    ''' Latest readings, refreshed on each tick. Each coefficient formula divides by a value derived
    ''' from them.
    ''' </summary>
    Dim RValue As ReadValue
    ''' <summary>
    ''' Holds the coefficients currently stored in the controller, as read back from JZSJData. They
    ''' scale each new coefficient.
    ''' </summary>
    Structure ReadXishu
        Dim Sensor() As UInt16
        Dim Sensor_exp() As UInt16
        Dim Sensor_exp1() As UInt16
    End Structure
    ''' <summary>
    ''' Current coefficients, refreshed on each tick. The Set handlers read them but never write
    ''' them.
    ''' </summary>
    Dim RXishu As ReadXishu
    Dim flag1 As Byte = 0

    ''' <summary>
    ''' Stopping the timer prevents further ticks from touching controls after the form closes.
    ''' WorkNum is set to 2, the same value the single-button path uses when it rejects a write.
    ''' </summary>
    Private Sub Frm_Calibrate_MultiSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TmrDisplay.Enabled = False
        WorkNum = 2
    End Sub

    Private Sub Frm_Calibrate_MultiSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The PF group is hidden, but the tick still updates its labels and its buttons stay wired
        ' to handlers.
        GroupBox_PF.Visible = False
        ' Captions are applied before LoadData starts the timer.
        Call Linguister()
        Call LoadData()
    End Sub

    ''' <summary>
    ''' InitValue(1) = 0 and InitValue(1) = 2 set identical Chinese captions, and any other value
    ''' sets English ones. A change to the Chinese text has to be made in both of the first two
    ''' branches.
    ''' </summary>
    Private Sub Linguister()
        If InitValue(1) = 0 Then
            GroupBox_sensor.Text = "主控传感器修正"
            Label_name_sensor1.Text = "传感器 1"
            Label_name_sensor2.Text = "传感器 2"
            Label_name_sensor3.Text = "传感器 3"
            Button_sensor1.Text = "设置"
            Button_sensor2.Text = "设置"
            Button_sensor3.Text = "设置"
            Button_sensor_DefaultSet.Text = "默认设置"
            Button_sensor_SetAll.Text = "设置全部"

            GroupBox_GensVolts.Text = "发电电压修正(AC)"
            Label_name_Ua.Text = "UA"
            Label_name_Ub.Text = "UB"
            Label_name_Uc.Text = "UC"
            Button_Ua.Text = "设置"
            Button_Ub.Text = "设置"
            Button_Uc.Text = "设置"
            Button_GensVolts_DefaultSet.Text = "默认设置"
            Button_GensVolts_SetAll.Text = "设置全部"

            GroupBox_DC.Text = "直流发电修正(DC)"
            Label_name_DC_Voltage.Text = "直流电压"
            Label_name_DC_Current.Text = "直流电流"
            Button_DC_Voltage.Text = "设置"
            Button_DC_Current.Text = "设置"
            Button_DC_DefaultSet.Text = "默认设置"
            Button_DC_SetAll.Text = "设置全部"

            GroupBox_batteryVolt.Text = "电池及充电机电压修正"
            Label_name_batteryVolt.Text = "电池电压"
            Label_chargeVolt.Text = "充电机电压"
            Button_batteryVolt.Text = "设置"
            Button_chargeVolt.Text = "设置"
            Button_batteryVolt_DefaultSet.Text = "默认设置"
            Button_batteryVolt_SetAll.Text = "设置全部"

            GroupBox_current.Text = "发电电流修正(AC)"
            Label_name_Ia.Text = "IA"
            Label_name_Ib.Text = "IB"
            Label_name_Ic.Text = "IC"
            Button_Ia.Text = "设置"
            Button_Ib.Text = "设置"
            Button_Ic.Text = "设置"
            Button_current_DefaultSet.Text = "默认设置"
            Button_current_SetAll.Text = "设置全部"

            GroupBox_PF.Text = "功率因数修正(PF)"
            Label_name_pf1.Text = "PF1"
            Label_name_pf2.Text = "PF2"
            Label_name_pf3.Text = "PF3"
            Button_pf1.Text = "设置"
            Button_pf2.Text = "设置"
            Button_pf3.Text = "设置"
            Button_pf_DefaultSet.Text = "默认设置"
            Button_pf_SetAll.Text = "设置全部"

        ElseIf InitValue(1) = 2 Then
            GroupBox_sensor.Text = "主控传感器修正"
            Label_name_sensor1.Text = "传感器 1"
            Label_name_sensor2.Text = "传感器 2"
            Label_name_sensor3.Text = "传感器 3"
            Button_sensor1.Text = "设置"
            Button_sensor2.Text = "设置"
            Button_sensor3.Text = "设置"
            Button_sensor_DefaultSet.Text = "默认设置"
            Button_sensor_SetAll.Text = "设置全部"

            GroupBox_GensVolts.Text = "发电电压修正(AC)"
            Label_name_Ua.Text = "UA"
            Label_name_Ub.Text = "UB"
            Label_name_Uc.Text = "UC"
            Button_Ua.Text = "设置"
            Button_Ub.Text = "设置"
            Button_Uc.Text = "设置"
            Button_GensVolts_DefaultSet.Text = "默认设置"
            Button_GensVolts_SetAll.Text = "设置全部"

            GroupBox_DC.Text = "直流发电修正(DC)"
            Label_name_DC_Voltage.Text = "直流电压"
            Label_name_DC_Current.Text = "直流电流"
            Button_DC_Voltage.Text = "设置"
            Button_DC_Current.Text = "设置"
            Button_DC_DefaultSet.Text = "默认设置"
            Button_DC_SetAll.Text = "设置全部"

            GroupBox_batteryVolt.Text = "电池及充电机电压修正"
            Label_name_batteryVolt.Text = "电池电压"
            Label_chargeVolt.Text = "充电机电压"
            Button_batteryVolt.Text = "设置"
            Button_chargeVolt.Text = "设置"
            Button_batteryVolt_DefaultSet.Text = "默认设置"
            Button_batteryVolt_SetAll.Text = "设置全部"

            GroupBox_current.Text = "发电电流修正(AC)"
            Label_name_Ia.Text = "IA"
            Label_name_Ib.Text = "IB"
            Label_name_Ic.Text = "IC"
            Button_Ia.Text = "设置"
            Button_Ib.Text = "设置"
            Button_Ic.Text = "设置"
            Button_current_DefaultSet.Text = "默认设置"
            Button_current_SetAll.Text = "设置全部"

            GroupBox_PF.Text = "功率因数修正(PF)"
            Label_name_pf1.Text = "PF1"
            Label_name_pf2.Text = "PF2"
            Label_name_pf3.Text = "PF3"
            Button_pf1.Text = "设置"
            Button_pf2.Text = "设置"
            Button_pf3.Text = "设置"
            Button_pf_DefaultSet.Text = "默认设置"
            Button_pf_SetAll.Text = "设置全部"
        Else
            ' English captions are used for every InitValue(1) other than 0 or 2.
            GroupBox_sensor.Text = "Sensor Value"
            Button_sensor_DefaultSet.Text = "Default"
            Button_sensor_SetAll.Text = "Set All"
            Label_name_sensor1.Text = "Sensor 1"
            Label_name_sensor2.Text = "Sensor 2"
            Label_name_sensor3.Text = "Sensor 3"
            Button_sensor1.Text = "Set"
            Button_sensor2.Text = "Set"
            Button_sensor3.Text = "Set"

            GroupBox_GensVolts.Text = "Gens Volts"
            Label_name_Ua.Text = "UA"
            Label_name_Ub.Text = "UB"
            Label_name_Uc.Text = "UC"
            Button_Ua.Text = "Set"
            Button_Ub.Text = "Set"
            Button_Uc.Text = "Set"
            Button_GensVolts_DefaultSet.Text = "Default"
            Button_GensVolts_SetAll.Text = "Set All"

            GroupBox_DC.Text = "DC"
            Label_name_DC_Current.Text = "DC Current"
            Label_name_DC_Voltage.Text = "DC Volt"
            Button_DC_Voltage.Text = "Set"
            Button_DC_Current.Text = "Set"
            Button_DC_DefaultSet.Text = "Default"
            Button_DC_SetAll.Text = "Set All"

            GroupBox_batteryVolt.Text = "Battery And D+ Voltage"
            Label_chargeVolt.Text = "D+ Volt"
            Label_name_batteryVolt.Text = "Bat Volt"
            Button_batteryVolt.Text = "Set"
            Button_chargeVolt.Text = "Set"
            Button_batteryVolt_DefaultSet.Text = "Default"
            Button_batteryVolt_SetAll.Text = "Set All"

            GroupBox_current.Text = "Load Current"
            Label_name_Ia.Text = "IA"
            Label_name_Ib.Text = "IB"
            Label_name_Ic.Text = "IC"
            Button_Ia.Text = "Set"
            Button_Ib.Text = "Set"
            Button_Ic.Text = "Set"
            Button_current_DefaultSet.Text = "Default"
            Button_current_SetAll.Text = "Set All"

            GroupBox_PF.Text = "PF"
            Label_name_pf1.Text = "PF1"
            Label_name_pf2.Text = "PF2"
            Label_name_pf3.Text = "PF3"
            Button_pf1.Text = "Set"
            Button_pf2.Text = "Set"
            Button_pf3.Text = "Set"
            Button_pf_DefaultSet.Text = "Default"
            Button_pf_SetAll.Text = "Set All"
        End If
    End Sub

    ''' <summary>
    ''' Enables the display timer and sizes the arrays. Every index the tick and the handlers use is
    ''' 0 to 15 for Sensor, so these bounds must grow if a channel is added.
    ''' </summary>
    Private Sub LoadData()
        TmrDisplay.Enabled = True
        ReDim RValue.Sensor(15)
        ReDim RValue.Sensor_exp(15)
        ReDim RValue.Sensor_exp1(15)
        ReDim RXishu.Sensor(15)
        ReDim RXishu.Sensor_exp(31)
        ReDim RXishu.Sensor_exp1(31)
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' VB's Or evaluates both flags. If either communication error is set, all buttons are
        ' disabled so no calibration write can start, and the labels keep their last values.
        If ComData_Err Or Com_Err Then
            Button_sensor1.Enabled = False
            Button_sensor2.Enabled = False
            Button_sensor3.Enabled = False
            Button_sensor_SetAll.Enabled = False
            Button_sensor_DefaultSet.Enabled = False

            Button_Ua.Enabled = False
            Button_Ub.Enabled = False
            Button_Uc.Enabled = False
            Button_GensVolts_SetAll.Enabled = False
            Button_GensVolts_DefaultSet.Enabled = False

            Button_batteryVolt.Enabled = False
            Button_chargeVolt.Enabled = False
            Button_batteryVolt_SetAll.Enabled = False
            Button_batteryVolt_DefaultSet.Enabled = False

            Button_Ia.Enabled = False
            Button_Ib.Enabled = False
            Button_Ic.Enabled = False
            Button_current_SetAll.Enabled = False
            Button_current_DefaultSet.Enabled = False

            Button_DC_Voltage.Enabled = False
            Button_DC_Current.Enabled = False
            Button_DC_SetAll.Enabled = False
            Button_DC_DefaultSet.Enabled = False

            Button_pf1.Enabled = False
            Button_pf2.Enabled = False
            Button_pf3.Enabled = False
            Button_pf_DefaultSet.Enabled = False
            Button_pf_SetAll.Enabled = False

        Else
            ' Buttons are re-enabled and readings refreshed only for the ALC404 model. On other
            ' models the buttons keep their previous state and RValue/RXishu are not updated.
            If InitValue(0) = "ALC404" Then

                Button_sensor1.Enabled = True
                Button_sensor2.Enabled = True
                Button_sensor3.Enabled = True
                Button_sensor_SetAll.Enabled = True
                Button_sensor_DefaultSet.Enabled = True

                Button_Ua.Enabled = True
                Button_Ub.Enabled = True
                Button_Uc.Enabled = True
                Button_GensVolts_SetAll.Enabled = True
                Button_GensVolts_DefaultSet.Enabled = True

                Button_batteryVolt.Enabled = True
                Button_chargeVolt.Enabled = True

                Button_batteryVolt_SetAll.Enabled = True
                Button_batteryVolt_DefaultSet.Enabled = True


                Button_Ia.Enabled = True
                Button_Ib.Enabled = True
                Button_Ic.Enabled = True
                Button_current_SetAll.Enabled = True
                Button_current_DefaultSet.Enabled = True

                Button_DC_Voltage.Enabled = True
                Button_DC_Current.Enabled = True
                Button_DC_SetAll.Enabled = True
                Button_DC_DefaultSet.Enabled = True

                Button_pf1.Enabled = True
                Button_pf2.Enabled = True
                Button_pf3.Enabled = True
                Button_pf_DefaultSet.Enabled = True
                Button_pf_SetAll.Enabled = True

                ' Reading slots: 0–2 are the three sensors, 3 is battery, 4 is charger, 5–6 are DC
                ' voltage and current, 7–9 are phase voltages, 10–12 are phase currents, and 13–15
                ' are PF. Each slot is paired with the same index in RXishu.Sensor.
                RValue.Sensor(0) = RealTimeData(81) ' 传感器1
                RValue.Sensor(1) = RealTimeData(83) ' 传感器2
                RValue.Sensor(2) = RealTimeData(85) ' 传感器3

                RValue.Sensor(3) = RealTimeData(95) ' battery
                RValue.Sensor(4) = RealTimeData(96) ' charger

                RValue.Sensor(5) = RealTimeData(52)
                RValue.Sensor(6) = RealTimeData(54)

                RValue.Sensor(7) = RealTimeData(6)
                RValue.Sensor(8) = RealTimeData(7)
                RValue.Sensor(9) = RealTimeData(8)


                RValue.Sensor(10) = RealTimeData(20)
                RValue.Sensor(11) = RealTimeData(21)
                RValue.Sensor(12) = RealTimeData(22)

                RValue.Sensor(13) = RealTimeData(48)
                RValue.Sensor(14) = RealTimeData(49)
                RValue.Sensor(15) = RealTimeData(50)

                ' Every value later stored in WriteJZData is 6400 plus the JZSJData index its
                ' coefficient comes from. For example, sensor 0 gives 6400, battery 3 gives 6403,
                ' Ua 5 gives 6405, Ia 11 gives 6411, PF 14 gives 6414 and DC voltage 20 gives
                ' 6420. The handlers rely on this pairing.
                RXishu.Sensor(0) = JZSJData(0)        '  传感器1
                RXishu.Sensor(1) = JZSJData(1)        '  传感器2
                RXishu.Sensor(2) = JZSJData(2)        '  传感器3
                RXishu.Sensor(3) = JZSJData(3)        '  电池电压
                RXishu.Sensor(4) = JZSJData(4)
                RXishu.Sensor(5) = JZSJData(20)       '  直流电压
                RXishu.Sensor(6) = JZSJData(21)       '  直流电流

                RXishu.Sensor(7) = JZSJData(5)
                RXishu.Sensor(8) = JZSJData(6)
                RXishu.Sensor(9) = JZSJData(7)

                RXishu.Sensor(10) = JZSJData(11)
                RXishu.Sensor(11) = JZSJData(12)
                RXishu.Sensor(12) = JZSJData(13)
                RXishu.Sensor(13) = JZSJData(14)        '  cos
                RXishu.Sensor(14) = JZSJData(15)        '  cos
                RXishu.Sensor(15) = JZSJData(16)        '  cos

                ' The first argument of Get_Sensor_DisData is the same within each group: 8 for
                ' the sensors, 5 for phase voltages, 6 for battery, charger, DC voltage and phase
                ' currents, and 7 for DC current and PF. A new channel should reuse its group's
                ' value.
                Label_value_sensor1.Text = Get_Sensor_DisData(8, RValue.Sensor(0))
                Label_value_sensor2.Text = Get_Sensor_DisData(8, RValue.Sensor(1))
                Label_value_sensor3.Text = Get_Sensor_DisData(8, RValue.Sensor(2))
                Label_value_batteryVolt.Text = Get_Sensor_DisData(6, RValue.Sensor(3))
                Label_value_chargeVolt.Text = Get_Sensor_DisData(6, RValue.Sensor(4))
                Label_value_DC_Voltage.Text = Get_Sensor_DisData(6, RValue.Sensor(5))
                Label_value_DC_Current.Text = Get_Sensor_DisData(7, RValue.Sensor(6))
                Label_value_Ua.Text = Get_Sensor_DisData(5, RValue.Sensor(7))
                Label_value_Ub.Text = Get_Sensor_DisData(5, RValue.Sensor(8))
                Label_value_Uc.Text = Get_Sensor_DisData(5, RValue.Sensor(9))
                Label_value_Ia.Text = Get_Sensor_DisData(6, RValue.Sensor(10))
                Label_value_Ib.Text = Get_Sensor_DisData(6, RValue.Sensor(11))
                Label_value_Ic.Text = Get_Sensor_DisData(6, RValue.Sensor(12))
                Label_value_pf1.Text = Get_Sensor_DisData(7, RValue.Sensor(13))
                Label_value_pf2.Text = Get_Sensor_DisData(7, RValue.Sensor(14))
                Label_value_pf3.Text = Get_Sensor_DisData(7, RValue.Sensor(15))
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single handler serves all sixteen per-channel Set buttons. It dispatches on the sender's
    ''' Name, so renaming a button only works if its Case still compares against that button's own
    ''' Name.
    ''' </summary>
    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                Handles Button_sensor1.Click, Button_sensor2.Click, Button_sensor3.Click, _
                                        Button_batteryVolt.Click, Button_chargeVolt.Click, Button_DC_Voltage.Click, _
                                        Button_DC_Current.Click, Button_Ua.Click, Button_Ub.Click, Button_Uc.Click, Button_Ia.Click, _
                                        Button_Ib.Click, Button_Ic.Click, Button_pf1.Click, Button_pf2.Click, Button_pf3.Click
        ' This is the busy guard. While an earlier request is still held in WriteJZData, the click
        ' is ignored.
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ' A single-channel write uses a one-element buffer.
        ReDim JZDataBuf(0)
        Dim ABT As Button = CType(sender, System.Windows.Forms.Button)
        Try
            Select Case ABT.Name
                Case Button_sensor1.Name
                    ' Sensor coefficients are signed offsets. 3000 is added to the current
                    ' coefficient before it is scaled by target×10/reading, and 3000 is removed
                    ' after. For example, with coefficient 0, target 10.0 and reading 95, the
                    ' result is 10×10×3000/95 ≈ 3158, which gives about 158.
                    JZDataBuf(0) = Cuint16(Cint16((NumericUpDown_sensor1.Value * 10 * (Cint16(RXishu.Sensor(0)) + 3000)) / (Math.Abs(RValue.Sensor(0) - 1) + 1)) - 3000)
                    ComCmd.WriteJZData = 6400
                Case Button_sensor2.Name
                    JZDataBuf(0) = Cuint16(Cint16((NumericUpDown_sensor2.Value * 10 * (Cint16(RXishu.Sensor(1)) + 3000)) / (Math.Abs(RValue.Sensor(1) - 1) + 1)) - 3000)
                    ComCmd.WriteJZData = 6401
                Case Button_sensor3.Name
                    JZDataBuf(0) = Cuint16(Cint16((NumericUpDown_sensor3.Value * 10 * (Cint16(RXishu.Sensor(2)) + 3000)) / (Math.Abs(RValue.Sensor(2) - 1) + 1)) - 3000)
                    ComCmd.WriteJZData = 6402
                Case Button_batteryVolt.Name
                    ' Gain formula: new = target×10×current/divisor. The divisor is |reading−1|+1,
                    ' which equals the reading for readings of 1 or more and 2 for a reading of 0,
                    ' so it is never zero. For example, target 24.0, coefficient 1000 and reading
                    ' 236 give ≈1017.
                    JZDataBuf(0) = (NumericUpDown_batteryVolt.Value * 10 * RXishu.Sensor(3)) / (Math.Abs(RValue.Sensor(3) - 1) + 1)
                    ' WriteJZData is set only for ALC404. On other models the buffer is filled,
                    ' but the range check below still sets WorkNum to 8 without a write value.
                    If InitValue(0) = "ALC404" Then
                        ComCmd.WriteJZData = 6403
                    End If
                Case Button_chargeVolt.Name
                    JZDataBuf(0) = (NumericUpDown_chargeVolt.Value * 10 * RXishu.Sensor(4)) / (Math.Abs(RValue.Sensor(4) - 1) + 1)
                    If InitValue(0) = "ALC404" Then
                        ComCmd.WriteJZData = 6404
                    End If
                Case Button_DC_Voltage.Name
                    JZDataBuf(0) = (NumericUpDown_DC_Voltage.Value * 10 * RXishu.Sensor(5)) / (Math.Abs(RValue.Sensor(5) - 1) + 1)
                    ComCmd.WriteJZData = 6420
                Case Button_DC_Current.Name
                    ' DC current scales the target by 100, where the voltages and the other
                    ' currents use 10.
                    JZDataBuf(0) = (NumericUpDown_DC_Current.Value * 100 * RXishu.Sensor(6)) / (Math.Abs(RValue.Sensor(6) - 1) + 1)
                    ComCmd.WriteJZData = 6421
                Case Button_Ua.Name
                    ' Phase voltages use the target unscaled. For example, target 230, coefficient
                    ' 1000 and reading 225 give ≈1022.
                    JZDataBuf(0) = (NumericUpDown_Ua.Value * RXishu.Sensor(7)) / (Math.Abs(RValue.Sensor(7) - 1) + 1)
                    ComCmd.WriteJZData = 6405

                Case Button_Ub.Name
                    JZDataBuf(0) = (NumericUpDown_Ub.Value * RXishu.Sensor(8)) / (Math.Abs(RValue.Sensor(8) - 1) + 1)
                    ComCmd.WriteJZData = 6406

                Case Button_Uc.Name
                    JZDataBuf(0) = (NumericUpDown_Uc.Value * RXishu.Sensor(9)) / (Math.Abs(RValue.Sensor(9) - 1) + 1)
                    ComCmd.WriteJZData = 6407

                Case Button_Ia.Name
                    JZDataBuf(0) = (NumericUpDown_Ia.Value * 10 * RXishu.Sensor(10)) / (Math.Abs(RValue.Sensor(10) - 1) + 1)
                    ComCmd.WriteJZData = 6411

                Case Button_Ib.Name
                    JZDataBuf(0) = (NumericUpDown_Ib.Value * 10 * RXishu.Sensor(11)) / (Math.Abs(RValue.Sensor(11) - 1) + 1)
                    ComCmd.WriteJZData = 6412

                Case Button_Ic.Name
                    JZDataBuf(0) = (NumericUpDown_Ic.Value * 10 * RXishu.Sensor(12)) / (Math.Abs(RValue.Sensor(12) - 1) + 1)
                    ComCmd.WriteJZData = 6413

                Case Button_pf1.Name
                    ' PF also scales the target by 100.
                    JZDataBuf(0) = (NumericUpDown_pf1.Value * 100 * RXishu.Sensor(13)) / (Math.Abs(RValue.Sensor(13) - 1) + 1)
                    ComCmd.WriteJZData = 6414

                Case Button_pf2.Name
                    JZDataBuf(0) = (NumericUpDown_pf2.Value * 100 * RXishu.Sensor(14)) / (Math.Abs(RValue.Sensor(14) - 1) + 1)
                    ComCmd.WriteJZData = 6415

                Case Button_pf3.Name
                    JZDataBuf(0) = (NumericUpDown_pf3.Value * 100 * RXishu.Sensor(15)) / (Math.Abs(RValue.Sensor(15) - 1) + 1)
                    ComCmd.WriteJZData = 6416

            End Select

            ' Validation runs after the Select, when WriteJZData has already been set. A rejection
            ' must therefore clear it to Nothing, or the busy guard would block every later click.
            If ABT.Name = Button_sensor1.Name Or ABT.Name = Button_sensor2.Name Or ABT.Name = Button_sensor3.Name Then
                ' Sensor offsets are accepted only from −300 to 300 inclusive, with the buffer
                ' value read as signed through Cint16.
                If Cint16(JZDataBuf(0)) > 300 Or Cint16(JZDataBuf(0)) < -300 Then
                    WorkNum = 2
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                Else
                    WorkNum = 8
                End If
            Else
                ' Gains from 800 to 1400 inclusive are accepted. The 1022 example passes. A
                ' reading half the target would give about 2000, which is rejected.
                If JZDataBuf(0) < 800 Or JZDataBuf(0) > 1400 Then
                    WorkNum = 2
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                Else
                    WorkNum = 8
                End If
            End If

        Catch ex As Exception
            ' In each Case the computation comes before WriteJZData is set, so an exception thrown
            ' there leaves no pending write. This handler leaves WorkNum unchanged.
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Writes all three sensor offsets in one request. The buffer holds the channels for 6400, 6401
    ''' and 6402 in order, with 6400 identifying the first.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sensor_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        Try
            JZDataBuf(0) = Cuint16(Cint16((NumericUpDown_sensor1.Value * 10 * (Cint16(RXishu.Sensor(0)) + 3000)) / (Math.Abs(RValue.Sensor(0) - 1) + 1)) - 3000)
            JZDataBuf(1) = Cuint16(Cint16((NumericUpDown_sensor2.Value * 10 * (Cint16(RXishu.Sensor(1)) + 3000)) / (Math.Abs(RValue.Sensor(1) - 1) + 1)) - 3000)
            JZDataBuf(2) = Cuint16(Cint16((NumericUpDown_sensor3.Value * 10 * (Cint16(RXishu.Sensor(2)) + 3000)) / (Math.Abs(RValue.Sensor(2) - 1) + 1)) - 3000)

            ' This value is set before checking. Any out-of-range element clears it again.
            ComCmd.WriteJZData = 6400

            ' The first offset outside ±300 stops the loop, so nothing is written. Unlike the
            ' single-button path, WorkNum is not set to 2 here.
            For i As Byte = 0 To 2
                If Cint16(JZDataBuf(i)) > 300 Or Cint16(JZDataBuf(i)) < -300 Then
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
            Next
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Restores all three sensor offsets to 0 without a range check or Try, since the values are
    ''' constants.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sensor_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 0
        JZDataBuf(1) = 0
        JZDataBuf(2) = 0

        WorkNum = 8

        ComCmd.WriteJZData = 6400
    End Sub

    ''' <summary>
    ''' Writes the battery and charger gains together, starting at 6403. The computation happens
    ''' only for ALC404.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_batteryVolt_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        Try
            If InitValue(0) = "ALC404" Then
                ReDim JZDataBuf(1)
                JZDataBuf(0) = (NumericUpDown_batteryVolt.Value * 10 * RXishu.Sensor(3)) / (Math.Abs(RValue.Sensor(3) - 1) + 1)
                JZDataBuf(1) = (NumericUpDown_chargeVolt.Value * 10 * RXishu.Sensor(4)) / (Math.Abs(RValue.Sensor(4) - 1) + 1)

                ComCmd.WriteJZData = 6403
                For i As Byte = 0 To 1
                    If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                        ComCmd.WriteJZData = Nothing
                        MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Exit Sub
                    End If
                Next
            End If
            ' This line sits outside the model check, so on other models WorkNum becomes 8 even
            ' though WriteJZData was left unset.
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Writes 1000 to both the battery and charger gains, the same value the other default buttons
    ''' use for gains. As with Set All, WorkNum is set to 8 for every model.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_batteryVolt_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        If InitValue(0) = "ALC404" Then
            ReDim JZDataBuf(1)
            JZDataBuf(0) = 1000
            JZDataBuf(1) = 1000
            ComCmd.WriteJZData = 6403
        End If
        WorkNum = 8

    End Sub

    ''' <summary>
    ''' Writes UA, UB and UC gains as one request starting at 6405. Like the single Ua/Ub/Uc
    ''' buttons, it uses no ×10 factor.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GensVolts_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        Try
            JZDataBuf(0) = (NumericUpDown_Ua.Value * RXishu.Sensor(7)) / (Math.Abs(RValue.Sensor(7) - 1) + 1)
            JZDataBuf(1) = (NumericUpDown_Ub.Value * RXishu.Sensor(8)) / (Math.Abs(RValue.Sensor(8) - 1) + 1)
            JZDataBuf(2) = (NumericUpDown_Uc.Value * RXishu.Sensor(9)) / (Math.Abs(RValue.Sensor(9) - 1) + 1)
            ComCmd.WriteJZData = 6405
            ' Each gain must lie within 800–1400. One bad phase cancels the whole group.
            For i As Byte = 0 To 2
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
            Next
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Sets all three phase-voltage gains to 1000 with no range check.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GensVolts_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000

        ComCmd.WriteJZData = 6405
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' Writes IA, IB and IC gains as one request starting at 6411, with targets scaled by 10.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_current_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        Try
            JZDataBuf(0) = (NumericUpDown_Ia.Value * 10 * RXishu.Sensor(10)) / (Math.Abs(RValue.Sensor(10) - 1) + 1)
            JZDataBuf(1) = (NumericUpDown_Ib.Value * 10 * RXishu.Sensor(11)) / (Math.Abs(RValue.Sensor(11) - 1) + 1)
            JZDataBuf(2) = (NumericUpDown_Ic.Value * 10 * RXishu.Sensor(12)) / (Math.Abs(RValue.Sensor(12) - 1) + 1)
            ComCmd.WriteJZData = 6411

            For i As Byte = 0 To 2
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
            Next
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' Sets the three phase-current gains to 1000.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_current_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000
        ComCmd.WriteJZData = 6411
        WorkNum = 8

    End Sub

    ''' <summary>
    ''' Writes the DC voltage and DC current gains as one request starting at 6420. The two elements
    ''' use different target factors (10 and 100), matching the single buttons.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DC_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(1)
        Try
            JZDataBuf(0) = (NumericUpDown_DC_Voltage.Value * 10 * RXishu.Sensor(5)) / (Math.Abs(RValue.Sensor(5) - 1) + 1)

            JZDataBuf(1) = (NumericUpDown_DC_Current.Value * 100 * RXishu.Sensor(6)) / (Math.Abs(RValue.Sensor(6) - 1) + 1)

            ComCmd.WriteJZData = 6420
            For i As Byte = 0 To 1
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
            Next
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Sets both DC gains to 1000 under 6420.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DC_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(1)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        ComCmd.WriteJZData = 6420
        WorkNum = 8

    End Sub

    ''' <summary>
    ''' Writes the three PF gains as one request starting at 6414, with targets scaled by 100.
    ''' </summary>
    Private Sub Button_pf_SetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pf_SetAll.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        Try
            JZDataBuf(0) = (NumericUpDown_pf1.Value * 100 * RXishu.Sensor(13)) / (Math.Abs(RValue.Sensor(13) - 1) + 1)
            JZDataBuf(1) = (NumericUpDown_pf2.Value * 100 * RXishu.Sensor(14)) / (Math.Abs(RValue.Sensor(14) - 1) + 1)
            JZDataBuf(2) = (NumericUpDown_pf3.Value * 100 * RXishu.Sensor(15)) / (Math.Abs(RValue.Sensor(15) - 1) + 1)

            ComCmd.WriteJZData = 6414

            For i As Byte = 0 To 2
                If JZDataBuf(i) < 800 Or JZDataBuf(i) > 1400 Then
                    ComCmd.WriteJZData = Nothing
                    MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
            Next
            WorkNum = 8
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' Sets the three PF gains to 1000. The button still works while its group is hidden.
    ''' </summary>
    Private Sub Button_pf_DefaultSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pf_DefaultSet.Click
        If ComCmd.WriteJZData <> Nothing Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000
        ComCmd.WriteJZData = 6414
        WorkNum = 8

    End Sub

End Class
