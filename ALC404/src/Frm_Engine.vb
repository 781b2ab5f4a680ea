''' <summary>
''' Edits the engine section of the shared IndataConfig table in a settings form: ReadValue copies
''' stored entries into combo boxes, check boxes, numeric boxes and track bars, and WriteValue
''' copies them back. Values are loaded on Load, and again whenever Enabled changes while
''' ReadWriteFlag is 1. They are stored when the form closes, and when Enabled changes while the
''' flag is 2. The crank-disconnect conditions are kept as one code from 0 to 6: selectCheck spreads
''' a stored code over the check boxes, the click handlers stop the user from clearing the last
''' checked condition, and startIndex folds the boxes back into sucessIndex for WriteValue. Each
''' track bar is paired with a numeric box and a value label, and two shared handlers keep each pair
''' equal. The 发电机频率校准距离 entry decides whether the first disconnect slot is DC voltage (when it
''' equals GPANumber.Zalvonex404) or frequency.
''' </summary>
Public Class Frm_Engine
    ''' <summary>
    ''' Crank-disconnect code from 0 to 6, last worked out by startIndex from the check boxes and
    ''' stored by WriteValue under 发动机停车组合模式. When no combination matches, it keeps its earlier
    ''' value, which starts at 0.
    ''' </summary>
    Private sucessIndex As Integer
    Private Sub Frm_Engine_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' ReadWriteFlag is shared with code outside this form, and a change of Enabled acts as the
        ' signal: 1 means reload the controls from IndataConfig, and 2 means store them.
        If ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Reset only after ReadValue or WriteValue returns, so the ReadWriteFlag <> 1 tests in the
        ' click handlers see 1 for the whole reload. A later Enabled change does nothing until the
        ' flag is set again.
        ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Engine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing stores whatever the controls show, so edits reach IndataConfig even without a
        ' write request through ReadWriteFlag.
        WriteValue()
    End Sub

    Private Sub Frm_Engine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Items must be added before ReadValue, because setting SelectedIndex past the end of an
        ' empty list throws and ReadValue would stop at its error message.
        ComboBox_spn.Items.AddRange(ParaSet.SPN_C)
        ' Only EN_Unit.公制 takes the _C lists. Every other unit takes the _E lists, 俄制 included,
        ' even though Linguister gives 俄制 the Chinese captions.
        If InitValue(EN_InitValue.单元设置) = EN_Unit.公制 Then
            ComboBox_engineType.Items.AddRange(ParaSet.EngineType_C)
            ComboBox_waterTemp.Items.AddRange(ParaSet.WTS_GL_C)
            ComboBox_fuelLevelSensorRelation.Items.AddRange(ParaSet.FLS_GL_C)
            ComboBox_OilPressSensorRelation.Items.AddRange(ParaSet.OPS_GL_C)
        Else
            ComboBox_engineType.Items.AddRange(ParaSet.EngineType_E)
            ComboBox_waterTemp.Items.AddRange(ParaSet.WTS_GL_E)
            ComboBox_fuelLevelSensorRelation.Items.AddRange(ParaSet.FLS_GL_E)
            ComboBox_OilPressSensorRelation.Items.AddRange(ParaSet.OPS_GL_E)

        End If
        ' Captions are set before values. ReadValue then fills the value labels indirectly,
        ' through the track bar handler that its assignments trigger.
        Linguister()
        ReadValue()
    End Sub

    Private Sub Linguister()
        ' There are three caption sets. 公制 and 俄制 both get Chinese text and differ only in
        ' GroupBox3, where the 俄制 caption drops the LCD prefix; any other unit gets English. A new
        ' control's caption belongs in all three branches.
        If InitValue(EN_InitValue.单元设置) = EN_Unit.公制 Then
            Me.CheckBox_disCrankDcVolt.Text = "直流电压"
            Me.CheckBox_disCrankFreq.Text = "频率"
            Me.CheckBox_disCrankOilPress.Text = "机油压力"
            Me.CheckBox_disCrankSpeed.Text = "转速"
            Me.CheckBox_fastLoad.Text = "快速带载"
            Me.CheckBox_FuelPumpConfig.Text = "燃油泵控制"
            Me.Label_name_teeth.Text = "发动机齿数"
            Me.GroupBox_successOption.Text = "起动成功条件"
            Me.GroupBox_start.Text = "起动"
            Me.GroupBox_engineOption.Text = "发动机选项"
            Me.GroupBox3.Text = "LCD主屏幕显示数据关联设置"
            Me.Label_name_engineType.Text = "发动机类型"
            Me.Label_name_FuelPumpOff.Text = "燃油泵关闭阈值"
            Me.Label_name_FuelPumpOn.Text = "燃油泵开启阈值"
            Me.Label_name_FuelPumOn_MaxTime.Text = "燃油泵最长开启时间"
            Me.Label_name_ratedSpeed.Text = "发动机额定转速"
            Me.Label_name_loadSpeed.Text = "带载转速"
            Me.Label_name_spn.Text = "SPN报警版本"
            Me.Label_name_startNum.Text = "起动次数"
            Me.Label_name_waterTemp.Text = "冷却液温度关联"
            Me.Label_name_OilPressSensorRelation.Text = "机油压力关联"
            Me.Label_name_fuelLevelSensorRelation.Text = "燃油液位关联"
            Me.Label_introduction_waterTemp.Text = "注:关联发动机冷却液温度传感器"
            Me.Label_introduction_oilPressSensor.Text = "注:关联机油压力传感器（参与起动成功条件判断）"
            Me.Label_introduction_fuelPumb.Text = "注:关联参与燃油泵控制的传感器"
            Me.Label_range_startNum.Text = "(1-10)次"
            Me.CheckBox_fuelTankCapacity.Text = "油箱容积设置"
            Me.Label_name_fuelTankCapacity.Text = "油箱容积"
        ElseIf InitValue(EN_InitValue.单元设置) = EN_Unit.俄制 Then
            Me.CheckBox_disCrankDcVolt.Text = "直流电压"
            Me.CheckBox_disCrankFreq.Text = "频率"
            Me.CheckBox_disCrankOilPress.Text = "机油压力"
            Me.CheckBox_disCrankSpeed.Text = "转速"
            Me.CheckBox_fastLoad.Text = "快速带载"
            Me.CheckBox_FuelPumpConfig.Text = "燃油泵控制"
            Me.Label_name_teeth.Text = "发动机齿数"
            Me.GroupBox_successOption.Text = "起动成功条件"
            Me.GroupBox_start.Text = "起动"
            Me.GroupBox_engineOption.Text = "发动机选项"
            Me.GroupBox3.Text = "主屏幕显示数据关联设置"
            Me.Label_name_engineType.Text = "发动机类型"
            Me.Label_name_FuelPumpOff.Text = "燃油泵关闭阈值"
            Me.Label_name_FuelPumpOn.Text = "燃油泵开启阈值"
            Me.Label_name_FuelPumOn_MaxTime.Text = "燃油泵最长开启时间"
            Me.Label_name_ratedSpeed.Text = "发动机额定转速"
            Me.Label_name_loadSpeed.Text = "带载转速"
            Me.Label_name_spn.Text = "SPN报警版本"
            Me.Label_name_startNum.Text = "起动次数"
            Me.Label_name_waterTemp.Text = "冷却液温度关联"
            Me.Label_name_OilPressSensorRelation.Text = "机油压力关联"
            Me.Label_name_fuelLevelSensorRelation.Text = "燃油液位关联"
            Me.Label_introduction_waterTemp.Text = "注:关联发动机冷却液温度传感器"
            Me.Label_introduction_oilPressSensor.Text = "注:关联机油压力传感器（参与起动成功条件判断）"
            Me.Label_introduction_fuelPumb.Text = "注:关联参与燃油泵控制的传感器"
            Me.Label_range_startNum.Text = "(1-10)次"
            Me.CheckBox_fuelTankCapacity.Text = "油箱容积设置"
            Me.Label_name_fuelTankCapacity.Text = "油箱容积"
        Else
            Me.CheckBox_disCrankDcVolt.Text = "DC Voltage"
            Me.CheckBox_disCrankFreq.Text = "Frequency"
            Me.CheckBox_disCrankOilPress.Text = "Oil Pressure"
            Me.CheckBox_disCrankSpeed.Text = "Speed"
            Me.CheckBox_fastLoad.Text = "Enable fast loading feature"
            Me.CheckBox_FuelPumpConfig.Text = "Fuel Pump Control"
            Me.Label_name_teeth.Text = "Flywheel Teeth"
            Me.GroupBox_successOption.Text = "Disconnect Condition"
            Me.GroupBox_start.Text = "Crank Disconnect"
            Me.GroupBox_engineOption.Text = "Engine Options"
            Me.GroupBox3.Text = "Main Screen Displays Data Correlation Settings"
            Me.Label_name_engineType.Text = "Engine Type"
            Me.Label_name_FuelPumpOff.Text = "Fuel Pump Off"
            Me.Label_name_FuelPumpOn.Text = "Fuel Pump On"
            Me.Label_name_FuelPumOn_MaxTime.Text = "Max Time(Turn On)"
            Me.Label_name_ratedSpeed.Text = "Rated Speed"
            Me.Label_name_loadSpeed.Text = "Speed On Load"
            Me.Label_name_spn.Text = "SPN Version"
            Me.Label_name_startNum.Text = "Start Attempts"

            Me.Label_name_waterTemp.Text = "Coolant Temperature Correlation"
            Me.Label_name_OilPressSensorRelation.Text = "Oil Pressure Correlation"
            Me.Label_name_fuelLevelSensorRelation.Text = "Fuel Level Correlation"
            Me.Label_introduction_waterTemp.Text = "Remark: It is correlated with the coolant temperature sensor of engine!"
            Me.Label_introduction_oilPressSensor.Text = "Remark: It is correlated with oil pressure sensor (one of crank disconnect condition)!"
            Me.Label_introduction_fuelPumb.Text = "Remark: It is correlated with the sensor associated with fuel pump control !"
            Me.Label_range_startNum.Text = "(1-10)times"
            Me.CheckBox_fuelTankCapacity.Text = "Fuel Tank Capacity Configure"
            Me.Label_name_fuelTankCapacity.Text = "Fuel Tank Capacity"
        End If
    End Sub

    Private Sub CheckBox_disCrankFreq_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_disCrankFreq.Click
        ' The at-least-one rule is skipped while ReadWriteFlag is 1. With the default AutoCheck,
        ' Click is raised after the box has toggled, so Checked here is already the user's new
        ' state. Re-checking the box undoes unchecking the last remaining condition.
        If ReadWriteFlag <> 1 Then
            ' When this config value equals GPANumber.Zalvonex404, selectCheck has already
            ' unchecked and disabled the frequency box, so no rule is applied here.
            If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then

            Else
                ' Outside Zalvonex404 mode, at least one of frequency, speed and oil pressure must
                ' stay checked. Unchecking the last one re-checks it.
                If Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = False Then
                    Me.CheckBox_disCrankFreq.Checked = True
                End If
            End If
        End If
        ' The panel follows the box's final state. startIndex then recomputes sucessIndex, so
        ' WriteValue stores the new combination; for example, frequency plus oil pressure gives 4.
        Me.Panel_disCrankFreq.Enabled = Me.CheckBox_disCrankFreq.Checked
        startIndex()
    End Sub

    ''' <summary>
    ''' The speed box belongs to both rule sets. Its partners are DC voltage and oil pressure in
    ''' Zalvonex404 mode, and frequency and oil pressure otherwise.
    ''' </summary>
    Private Sub CheckBox_disCrankSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_disCrankSpeed.Click
        ' Example outside Zalvonex404 mode: with frequency and oil pressure both unchecked,
        ' unchecking speed is undone, and speed stays the only condition with code 1.
        If ReadWriteFlag <> 1 Then
            If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then
                If Me.CheckBox_disCrankDcVolt.Checked = False And Me.CheckBox_disCrankOilPress.Checked = False Then
                    Me.CheckBox_disCrankSpeed.Checked = True
                End If
            Else
                If Me.CheckBox_disCrankFreq.Checked = False And Me.CheckBox_disCrankOilPress.Checked = False Then
                    Me.CheckBox_disCrankSpeed.Checked = True
                End If
            End If
        End If

        Me.Panel_disCrankSpeed.Enabled = Me.CheckBox_disCrankSpeed.Checked
        startIndex()
    End Sub

    Private Sub CheckBox_disCrankOilPress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_disCrankOilPress.Click
        ' Oil pressure is part of both rule sets. Its partners are DC voltage and speed in
        ' Zalvonex404 mode, and frequency and speed otherwise.
        If ReadWriteFlag <> 1 Then
            If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then
                If Me.CheckBox_disCrankDcVolt.Checked = False And Me.CheckBox_disCrankSpeed.Checked = False Then
                    Me.CheckBox_disCrankOilPress.Checked = True
                End If
            Else
                If Me.CheckBox_disCrankFreq.Checked = False And Me.CheckBox_disCrankSpeed.Checked = False Then
                    Me.CheckBox_disCrankOilPress.Checked = True
                End If
            End If

        End If
        Me.Panel_disCrankOilPress.Enabled = Me.CheckBox_disCrankOilPress.Checked
        startIndex()
    End Sub

    ''' <summary>
    ''' The DC voltage box takes part only in Zalvonex404 mode. In the other mode selectCheck leaves
    ''' it unchecked and disabled, so no rule is needed here.
    ''' </summary>
    Private Sub CheckBox_disCrankDcVolt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_disCrankDcVolt.Click
        If ReadWriteFlag <> 1 Then
            If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then
                If Me.CheckBox_disCrankOilPress.Checked = False And Me.CheckBox_disCrankSpeed.Checked = False Then
                    Me.CheckBox_disCrankDcVolt.Checked = True
                End If
            End If
        End If

        ' Outside Zalvonex404 mode startIndex does not read this box, so its state reaches
        ' sucessIndex only in that mode.
        Me.Panel_disCrankDcVolt.Enabled = Me.CheckBox_disCrankDcVolt.Checked
        startIndex()
    End Sub

    ''' <summary>
    ''' Handles CheckedChanged, not Click, so it also runs for ReadValue's changes in code, and the
    ''' three fuel-pump panels follow the loaded setting.
    ''' </summary>
    Private Sub CheckBox_FuelPumpConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_FuelPumpConfig.CheckedChanged
        Me.Panel_FuelPumpOn.Enabled = Me.CheckBox_FuelPumpConfig.Checked
        Me.Panel_FuelPumpOff.Enabled = Me.CheckBox_FuelPumpConfig.Checked
        Me.Panel_FuelPumOn_MaxTime.Enabled = Me.CheckBox_FuelPumpConfig.Checked

    End Sub

    ''' <summary>
    ''' Also runs on CheckedChanged, so loading 油箱容积使能 enables or disables the capacity panel as
    ''' well.
    ''' </summary>
    Private Sub CheckBox_fuelTankCapacity_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_fuelTankCapacity.CheckedChanged
        Me.Panel_fuelTankCapacity.Enabled = Me.CheckBox_fuelTankCapacity.Checked
    End Sub


    ''' <summary>
    ''' Sets each listed panel's Enabled from the check box that controls it, in one pass, without
    ''' applying any of the at-least-one rules.
    ''' </summary>
    Private Sub CheckBoxRefresh()
        Me.Panel_disCrankFreq.Enabled = Me.CheckBox_disCrankFreq.Checked
        Me.Panel_disCrankSpeed.Enabled = Me.CheckBox_disCrankSpeed.Checked
        Me.Panel_disCrankOilPress.Enabled = Me.CheckBox_disCrankOilPress.Checked
        Me.Panel_disCrankDcVolt.Enabled = Me.CheckBox_disCrankDcVolt.Checked
        Me.Panel_FuelPumpOn.Enabled = Me.CheckBox_FuelPumpConfig.Checked
        Me.Panel_FuelPumpOff.Enabled = Me.CheckBox_FuelPumpConfig.Checked
        Me.Panel_fuelTankCapacity.Enabled = Me.CheckBox_fuelTankCapacity.Checked
    End Sub

    ''' <summary>
    ''' Copies IndataConfig entries into the controls. Setting a track bar's Value raises
    ''' ValueChanged, so TrackBarObj_Scroll also fills the paired numeric box and value label.
    ''' Setting SelectedIndex or Checked runs the matching change handlers in the same way.
    ''' </summary>
    Private Sub ReadValue()
        ' One Try covers every step. A stored value outside a control's range, such as a track bar
        ' value beyond Maximum or an index past the last item, throws; every control after it
        ' keeps its previous value, and a message is shown.
        Try

            ' Engine type is loaded first, so ComboBox_engineType_SelectedIndexChanged sets the
            ' SPN selector's visibility before the SPN index is loaded.
            Me.ComboBox_engineType.SelectedIndex = IndataConfig(EN_InConfig.发动机类型)
            ' The stored SPN version counts from 1 and the list counts from 0: a stored 1 selects
            ' the first item, and WriteValue adds the 1 back.
            Me.ComboBox_spn.SelectedIndex = IndataConfig(EN_InConfig.发动机报警代码) - 1
            ' Tooth count is stored times ten: a stored 1180 shows as 118, and WriteValue
            ' multiplies by ten again.
            Me.NumericUpDown_teeth.Value = IndataConfig(EN_InConfig.发动机齿数) / 10
            ' Rated speed is set before load speed and disconnect speed. The rated-speed handler
            ' redraws both percentage labels, and their own handlers later use the rated value
            ' that is now in place.
            Me.TrackBar_ratedSpeed.Value = IndataConfig(EN_InConfig.发动机额定转速)
            Me.TrackBar_loadSpeed.Value = IndataConfig(EN_InConfig.发动机带载转速)

            ' CBool turns any nonzero entry into checked and 0 into unchecked.
            Me.CheckBox_fastLoad.Checked = CBool(IndataConfig(EN_InConfig.发动机快速带载))
            ' The start-attempt box has no paired track bar, so the stored count goes straight
            ' into the numeric box.
            Me.NumericUpDown_startNum.Value = IndataConfig(EN_InConfig.发动机起动次数)
            Me.TrackBar_disCrankFreq.Value = IndataConfig(EN_InConfig.发动机停车频率)
            Me.TrackBar_disCrankSpeed.Value = IndataConfig(EN_InConfig.发动机停车转速)
            Me.TrackBar_disCrankOilPress.Value = IndataConfig(EN_InConfig.发动机停车机油压力)

            ' DC voltage is loaded in both modes. Outside Zalvonex404 mode, selectCheck then
            ' unchecks and disables its box and panel.
            Me.TrackBar_disCrankDcVolt.Value = IndataConfig(EN_InConfig.发动机停车电压)

            ' Runs after all disconnect thresholds are in place and reads the stored 发动机停车组合模式
            ' code itself. It does not call startIndex, so sucessIndex changes only on a click or
            ' in WriteValue.
            selectCheck()

            Me.CheckBox_FuelPumpConfig.Checked = CBool(IndataConfig(EN_InConfig.启用燃油泵))
            Me.TrackBar_FuelPumpOn.Value = IndataConfig(EN_InConfig.燃油泵开启)
            Me.TrackBar_FuelPumpOff.Value = IndataConfig(EN_InConfig.燃油泵关闭)
            Me.TrackBar_FuelPumOn_MaxTime.Value = IndataConfig(EN_InConfig.燃油泵工作最长时间)

            ' Sensor correlations are stored as plain list indexes, so their meaning depends on
            ' the list that Frm_Engine_Load added for the current unit.
            Me.ComboBox_waterTemp.SelectedIndex = IndataConfig(EN_InConfig.冷却液温度传感器)
            Me.ComboBox_fuelLevelSensorRelation.SelectedIndex = IndataConfig(EN_InConfig.油位传感器)
            Me.ComboBox_OilPressSensorRelation.SelectedIndex = IndataConfig(EN_InConfig.机油压力选择)
            Me.CheckBox_fuelTankCapacity.Checked = CBool(IndataConfig(EN_InConfig.油箱容积使能))
            ' Capacity is loaded after its enable flag, and the track bar handler labels it in
            ' litres.
            Me.TrackBar_fuelTankCapacity.Value = IndataConfig(EN_InConfig.油箱容积)
        Catch ex As Exception
            ' Shows only the form title and a fixed message; the exception detail is not shown.
            MsgBox(Me.Text & "   " & Common.Info(ParaSet.info_Text.读取配置数据错误))
        End Try

    End Sub

    ''' <summary>
    ''' Reverses ReadValue and undoes its scalings: the SPN index gets 1 added, and the tooth count
    ''' is multiplied by 10.
    ''' </summary>
    Private Sub WriteValue()
        Try
            IndataConfig(EN_InConfig.发动机类型) = Me.ComboBox_engineType.SelectedIndex
            IndataConfig(EN_InConfig.发动机报警代码) = Me.ComboBox_spn.SelectedIndex + 1
            ' IIf gives 1 or 0, so boolean options are stored as numbers, matching the CBool reads
            ' in ReadValue.
            IndataConfig(EN_InConfig.发动机快速带载) = IIf(Me.CheckBox_fastLoad.Checked, 1, 0)
            ' Example: 118.5 becomes 1185. Converting to UShort throws OverflowException for
            ' results above 65535; the Catch then reports it, and the entries after this one are
            ' not written.
            IndataConfig(EN_InConfig.发动机齿数) = CType(Me.NumericUpDown_teeth.Value * 10, UShort)
            IndataConfig(EN_InConfig.发动机额定转速) = Me.TrackBar_ratedSpeed.Value
            IndataConfig(EN_InConfig.发动机带载转速) = Me.TrackBar_loadSpeed.Value
            IndataConfig(EN_InConfig.发动机起动次数) = Me.NumericUpDown_startNum.Value
            IndataConfig(EN_InConfig.发动机停车频率) = Me.TrackBar_disCrankFreq.Value
            IndataConfig(EN_InConfig.发动机停车转速) = Me.TrackBar_disCrankSpeed.Value
            IndataConfig(EN_InConfig.发动机停车机油压力) = Me.TrackBar_disCrankOilPress.Value
            ' Called here so the stored code matches the boxes even when none was clicked since
            ' the last load. If no combination matches, the previous sucessIndex is stored.
            startIndex()
            IndataConfig(EN_InConfig.发动机停车组合模式) = sucessIndex
            IndataConfig(EN_InConfig.发动机停车电压) = Me.TrackBar_disCrankDcVolt.Value
            IndataConfig(EN_InConfig.启用燃油泵) = IIf(Me.CheckBox_FuelPumpConfig.Checked, 1, 0)
            IndataConfig(EN_InConfig.燃油泵开启) = Me.TrackBar_FuelPumpOn.Value
            IndataConfig(EN_InConfig.燃油泵关闭) = Me.TrackBar_FuelPumpOff.Value
            IndataConfig(EN_InConfig.燃油泵工作最长时间) = Me.TrackBar_FuelPumOn_MaxTime.Value

            IndataConfig(EN_InConfig.冷却液温度传感器) = Me.ComboBox_waterTemp.SelectedIndex
            IndataConfig(EN_InConfig.油位传感器) = Me.ComboBox_fuelLevelSensorRelation.SelectedIndex
            IndataConfig(EN_InConfig.机油压力选择) = Me.ComboBox_OilPressSensorRelation.SelectedIndex
            IndataConfig(EN_InConfig.油箱容积使能) = IIf(Me.CheckBox_fuelTankCapacity.Checked, 1, 0)
            IndataConfig(EN_InConfig.油箱容积) = Me.TrackBar_fuelTankCapacity.Value
        Catch ex As Exception
            ' Unlike ReadValue, this shows the full exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the stored crank-disconnect mode (0–6) into check boxes and panels. The first slot is
    ''' DC voltage in Zalvonex404 mode and frequency otherwise. 0 = first slot only, 1 = speed, 2 =
    ''' first slot + speed, 3 = oil, 4 = first slot + oil, 5 = speed + oil, 6 = all three. A code
    ''' outside 0–6 matches no case, and the boxes keep their earlier state apart from the forced
    ''' lines above the Select.
    ''' </summary>
    Private Sub selectCheck()
        ' Each Case sets all four boxes and all four panels explicitly. Setting Checked in code
        ' raises no Click, so the at-least-one rules and panel updates in the Click handlers do
        ' not run here.
        If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then

            ' In Zalvonex404 mode frequency can never be a condition, so its box is forced off and
            ' locked before the mode is applied.
            Me.CheckBox_disCrankFreq.Checked = False
            Me.CheckBox_disCrankFreq.Enabled = False
            Me.Panel_disCrankFreq.Enabled = False

            ' Re-enabled because a call made in the other mode may have left this box disabled.
            Me.CheckBox_disCrankDcVolt.Enabled = True

            ' Val turns the stored entry into a number before matching; for example, a code of 4
            ' checks DC voltage and oil pressure and leaves speed off.
            Select Case Val(IndataConfig(EN_InConfig.发动机停车组合模式))
                Case 0
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = True


                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = True

                Case 1
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = False

                Case 2
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = True

                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = True
                Case 3
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False
                Case 4
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = True


                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = True

                Case 5
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False


                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False


                Case 6
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = True


                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = True

            End Select
        Else
            ' Outside Zalvonex404 mode, DC voltage can never be a condition, so it is forced off
            ' and locked.
            Me.Panel_disCrankDcVolt.Enabled = False
            Me.CheckBox_disCrankDcVolt.Enabled = False
            Me.CheckBox_disCrankDcVolt.Checked = False
            ' Re-enabled for the same reason as the DC voltage box in the other branch: a previous
            ' call in Zalvonex404 mode may have disabled it.
            Me.CheckBox_disCrankFreq.Enabled = True

            ' Same code table as above, with frequency in the first slot; for example, 6 checks
            ' frequency, speed and oil pressure together.
            Select Case Val(IndataConfig(EN_InConfig.发动机停车组合模式))
                Case 0
                    Me.CheckBox_disCrankFreq.Checked = True
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = True
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = False

                Case 1
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = False

                Case 2
                    Me.CheckBox_disCrankFreq.Checked = True
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = False
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = True
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = False
                    Me.Panel_disCrankDcVolt.Enabled = False
                Case 3
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False
                Case 4
                    Me.CheckBox_disCrankFreq.Checked = True
                    Me.CheckBox_disCrankSpeed.Checked = False
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False

                    Me.Panel_disCrankFreq.Enabled = True
                    Me.Panel_disCrankSpeed.Enabled = False
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False

                Case 5
                    Me.CheckBox_disCrankFreq.Checked = False
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False


                    Me.Panel_disCrankFreq.Enabled = False
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False


                Case 6
                    Me.CheckBox_disCrankFreq.Checked = True
                    Me.CheckBox_disCrankSpeed.Checked = True
                    Me.CheckBox_disCrankOilPress.Checked = True
                    Me.CheckBox_disCrankDcVolt.Checked = False


                    Me.Panel_disCrankFreq.Enabled = True
                    Me.Panel_disCrankSpeed.Enabled = True
                    Me.Panel_disCrankOilPress.Enabled = True
                    Me.Panel_disCrankDcVolt.Enabled = False

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Inverse of selectCheck. Each If tests one exact combination of first slot, speed and oil
    ''' pressure and sets its code, so at most one assignment runs. Example: first slot off with
    ''' speed and oil on gives 5. With all three unchecked nothing matches, and sucessIndex stays as
    ''' it was.
    ''' </summary>
    Private Sub startIndex()

        ' The first slot is read from the DC voltage box in Zalvonex404 mode and from the
        ' frequency box otherwise. The box not in use has no effect on the code.
        If IndataConfig(EN_InConfig.发电机频率校准距离) = GPANumber.Zalvonex404 Then
            If Me.CheckBox_disCrankDcVolt.Checked = True And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 0
            End If
            If Me.CheckBox_disCrankDcVolt.Checked = False And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 1
            End If
            If Me.CheckBox_disCrankDcVolt.Checked = True And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 2
            End If
            If Me.CheckBox_disCrankDcVolt.Checked = False And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 3
            End If

            If Me.CheckBox_disCrankDcVolt.Checked = True And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 4
            End If
            If Me.CheckBox_disCrankDcVolt.Checked = False And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 5
            End If
            If Me.CheckBox_disCrankDcVolt.Checked = True And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 6
            End If

        Else
            If Me.CheckBox_disCrankFreq.Checked = True And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 0
            End If
            If Me.CheckBox_disCrankFreq.Checked = False And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 1
            End If
            If Me.CheckBox_disCrankFreq.Checked = True And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = False Then
                sucessIndex = 2
            End If
            If Me.CheckBox_disCrankFreq.Checked = False And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 3
            End If

            If Me.CheckBox_disCrankFreq.Checked = True And Me.CheckBox_disCrankSpeed.Checked = False And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 4
            End If
            If Me.CheckBox_disCrankFreq.Checked = False And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 5
            End If
            If Me.CheckBox_disCrankFreq.Checked = True And Me.CheckBox_disCrankSpeed.Checked = True And Me.CheckBox_disCrankOilPress.Checked = True Then
                sucessIndex = 6
            End If
        End If
    End Sub


    ''' <summary>
    ''' Forwards a numeric box's value to its paired track bar, found by comparing the sender's
    ''' Name. The track bar's ValueChanged then redraws the label. The echo back to the numeric box
    ''' ends because ValueChanged is raised only when a value actually changes.
    ''' </summary>
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_ratedSpeed.ValueChanged, _
                                                                                                     NumericUpDown_loadSpeed.ValueChanged, _
                                                                                                     NumericUpDown_disCrankFreq.ValueChanged, _
                                                                                                     NumericUpDown_disCrankSpeed.ValueChanged, _
                                                                                                     NumericUpDown_disCrankOilPress.ValueChanged, _
                                                                                                      NumericUpDown_disCrankDcVolt.ValueChanged, _
                                                                                                     NumericUpDown_FuelPumpOn.ValueChanged, _
                                                                                                     NumericUpDown_FuelPumpOff.ValueChanged, _
                                                                                                     NumericUpDown_FuelPumOn_MaxTime.ValueChanged, _
                                                                                                     NumericUpDown_fuelTankCapacity.ValueChanged
        ' The cast relies on the sender being a NumericUpDown, which holds for every event listed
        ' in Handles.
        Dim NumericUpDownObj As NumericUpDown = sender
        Dim index As String = NumericUpDownObj.Name

        Select Case index
            Case Me.NumericUpDown_ratedSpeed.Name
                ' The Decimal value is converted to Integer on assignment. A value outside the
                ' track bar's Minimum and Maximum throws ArgumentOutOfRangeException.
                Me.TrackBar_ratedSpeed.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_loadSpeed.Name
                Me.TrackBar_loadSpeed.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_disCrankFreq.Name
                Me.TrackBar_disCrankFreq.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_disCrankSpeed.Name
                Me.TrackBar_disCrankSpeed.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_disCrankOilPress.Name
                Me.TrackBar_disCrankOilPress.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_disCrankDcVolt.Name
                Me.TrackBar_disCrankDcVolt.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_FuelPumpOn.Name
                Me.TrackBar_FuelPumpOn.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_FuelPumpOff.Name
                Me.TrackBar_FuelPumpOff.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_FuelPumOn_MaxTime.Name
                Me.TrackBar_FuelPumOn_MaxTime.Value = NumericUpDownObj.Value
            Case Me.NumericUpDown_fuelTankCapacity.Name
                Me.TrackBar_fuelTankCapacity.Value = NumericUpDownObj.Value
        End Select

    End Sub

    Private Sub TrackBarObj_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ratedSpeed.ValueChanged, _
                                                                                                    TrackBar_loadSpeed.ValueChanged, _
                                                                                                     TrackBar_disCrankFreq.ValueChanged, _
                                                                                                     TrackBar_disCrankSpeed.ValueChanged, _
                                                                                                     TrackBar_disCrankOilPress.ValueChanged, _
                                                                                                      TrackBar_disCrankDcVolt.ValueChanged, _
                                                                                                     TrackBar_FuelPumpOn.ValueChanged, _
                                                                                                     TrackBar_FuelPumpOff.ValueChanged, _
                                                                                                     TrackBar_FuelPumOn_MaxTime.ValueChanged, _
                                                                                                     TrackBar_fuelTankCapacity.ValueChanged
        ' The cast relies on the sender being a TrackBar, which holds for every ValueChanged
        ' listed in Handles. The handler runs whether the bar was moved by the user, by ReadValue
        ' or by MultiNumericUpDown_ValueChanged.
        Dim trackBarObj As TrackBar = sender
        Dim index As String = trackBarObj.Name
        ''标尺移动是，相关内容随动
        Select Case index
            ''额定转速标尺移动
            Case Me.TrackBar_ratedSpeed.Name
                Me.NumericUpDown_ratedSpeed.Value = trackBarObj.Value
                ' Load speed and disconnect speed are percentages of rated speed, so their labels
                ' are redrawn whenever rated speed changes.
                Me.Label_value_ratedSpeed.Text = trackBarObj.Value & "r/min"
                ' Example: rated 1500 and load 90 give 1500 × 90 / 100 = 1350, shown as
                ' 90%(1350r/min). The format "0" rounds to a whole number.
                Me.Label_value_loadSpeed.Text = Me.TrackBar_loadSpeed.Value & "%(" & Format((Val(trackBarObj.Value) * Me.TrackBar_loadSpeed.Value / 100), "0") & "r/min)"
                Me.Label_value_disCrankSpeed.Text = Me.TrackBar_disCrankSpeed.Value & "%(" & Format((Val(trackBarObj.Value) * Me.TrackBar_disCrankSpeed.Value / 100), "0") & "r/min)"

                ''带载转速标尺移动
            Case Me.TrackBar_loadSpeed.Name
                Me.NumericUpDown_loadSpeed.Value = trackBarObj.Value
                ' Uses the rated speed currently on its track bar, so the r/min figure reflects
                ' rated speed only once that bar is set, which ReadValue's order ensures.
                Me.Label_value_loadSpeed.Text = trackBarObj.Value & "%(" & Format((Val(Me.TrackBar_ratedSpeed.Value) * trackBarObj.Value / 100), "0") & "r/min)"

            Case Me.TrackBar_disCrankFreq.Name
                Me.NumericUpDown_disCrankFreq.Value = trackBarObj.Value
                ' The Hz figure is the percentage times the 发电机电压校准距离 entry divided by 1000, shown
                ' with one decimal place; for example, 30 and 500 give 15.0Hz.
                Me.Label_value_disCrankFreq.Text = trackBarObj.Value & "%(" & Format((Val(Me.TrackBar_disCrankFreq.Value) * IndataConfig(EN_InConfig.发电机电压校准距离) / 1000), "0.0") & "Hz)"
            Case Me.TrackBar_disCrankSpeed.Name
                Me.NumericUpDown_disCrankSpeed.Value = trackBarObj.Value
                ' Example: rated 1500 and 24 give 1500 × 24 / 100 = 360, shown as 24%(360r/min).
                Me.Label_value_disCrankSpeed.Text = trackBarObj.Value & "%(" & Format((Val(Me.TrackBar_ratedSpeed.Value) * Me.TrackBar_disCrankSpeed.Value / 100), "0") & "r/min)"
            Case Me.TrackBar_disCrankOilPress.Name
                Me.NumericUpDown_disCrankOilPress.Value = trackBarObj.Value
                Me.Label_value_disCrankOilPress.Text = trackBarObj.Value & "kpa"
            Case Me.TrackBar_disCrankDcVolt.Name
                Me.NumericUpDown_disCrankDcVolt.Value = trackBarObj.Value
                ' The volts are this percentage of the 输出电压 entry, rounded: 80 with 24 gives 19.2,
                ' shown as 80%(19V).
                Me.Label_value_disCrankDcVolt.Text = trackBarObj.Value & "%(" & Format((Val(Me.TrackBar_disCrankDcVolt.Value) * IndataConfig(EN_InConfig.输出电压) / 100), "0") & "V)"

            Case Me.TrackBar_FuelPumpOn.Name
                Me.NumericUpDown_FuelPumpOn.Value = trackBarObj.Value
                Me.Label_value_FuelPumpOn.Text = trackBarObj.Value & "%"
            Case Me.TrackBar_FuelPumpOff.Name
                Me.NumericUpDown_FuelPumpOff.Value = trackBarObj.Value
                Me.Label_value_FuelPumpOff.Text = trackBarObj.Value & "%"
            Case Me.TrackBar_FuelPumOn_MaxTime.Name
                Me.NumericUpDown_FuelPumOn_MaxTime.Value = trackBarObj.Value
                ' The text comes from Common.DisTime, given the raw value and Decimal.One, rather
                ' than from a fixed unit suffix like the other labels.
                Me.Label_value_FuelPumOn_MaxTime.Text = Common.DisTime(CUInt(TrackBar_FuelPumOn_MaxTime.Value), Decimal.One)
            Case Me.TrackBar_fuelTankCapacity.Name
                Me.NumericUpDown_fuelTankCapacity.Value = trackBarObj.Value
                Me.Label_value_fuelTankCapacity.Text = trackBarObj.Value & "L"
        End Select
    End Sub

    Private Sub ComboBox_engineType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_engineType.SelectedIndexChanged
        ' Diesel hides the SPN selector, and every other type shows it. Because this handles
        ' SelectedIndexChanged, loading in ReadValue also sets visibility. WriteValue still writes
        ' the hidden selector's index.
        If Me.ComboBox_engineType.SelectedIndex = Engine_Type.Diesel Then
            Me.Label_name_spn.Visible = False
            Me.ComboBox_spn.Visible = False
        Else
            Me.Label_name_spn.Visible = True
            Me.ComboBox_spn.Visible = True
        End If
    End Sub
End Class
