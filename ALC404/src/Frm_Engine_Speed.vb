''' <summary>
''' Edits the engine speed protection settings kept in slots 57 to 74 of the shared
''' Define.IndataConfig array: under-speed and over-speed warn and shutdown thresholds with their
''' delays, a loss-of-speed action with its delay, and an overshoot setting with its delay.
''' ReadValue copies the array into checkboxes, trackbars, the combo box and the overshoot up-down,
''' and WriteValue copies them back. Either one runs when Enabled changes, chosen by
''' Define.ReadWriteFlag, and WriteValue also runs on close. Each trackbar and its NumericUpDown
''' mirror each other through the two ValueChanged handlers, and percentage settings also show an
''' r/min figure scaled from Define.IndataConfig(23).
''' </summary>
Public Class Frm_Engine_Speed

    ''' <summary>
    ''' Enabled changes in both directions raise this event. A flag of 1 reloads the controls, 2
    ''' stores them, and any other value does nothing, so the caller must set the flag before
    ''' toggling Enabled.
    ''' </summary>
    Private Sub Frm_Engine_Speed_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Resetting to 0 makes the flag one-shot, so a later Enabled toggle moves no data unless
        ' the flag is set again.
        Define.ReadWriteFlag = 0
    End Sub

    ''' <summary>
    ''' Edits are copied into Define.IndataConfig on close even when nobody requested a write
    ''' through ReadWriteFlag.
    ''' </summary>
    Private Sub Frm_Engine_Speed_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' Items must be in the combo box before ReadValue sets SelectedIndex, so the list is filled
    ''' first and ReadValue runs last.
    ''' </summary>
    Private Sub Frm_Engine_Speed_Load(sender As Object, e As EventArgs) Handles Me.Load
        '赋值加载的内容
        If Define.InitValue(1) = 0 Then
            ComboBox_lostSpeed.Items.Add(ParaSet.Action_C(1))
            ComboBox_lostSpeed.Items.Add(ParaSet.Action_C(2))
        ElseIf Define.InitValue(1) = 1 Then
            ComboBox_lostSpeed.Items.Add(ParaSet.Action_E(1))
            ComboBox_lostSpeed.Items.Add(ParaSet.Action_E(2))
        End If
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' The values 0 and 2 get identical Chinese captions, and every other value of
    ''' Define.InitValue(1) gets English captions.
    ''' </summary>
    Private Sub Linguister()
        If Define.InitValue(1) = 0 Then
            CheckBox_US_Shutdown.Text = "欠速停机"
            Label_name_US_Shutdown.Text = "阈值"
            Label_name_US_ShutdownDelay.Text = "延时值"
            CheckBox_US_Warn.Text = "欠速警告"
            Label_name_US_Warn.Text = "阈值"
            Label_name_US_WarnDelay.Text = "延时值"
            Label_name_US_WarnReturn.Text = "返回值"
            CheckBox_OS_Warn.Text = "超速警告"
            Label_name_OS_Warn.Text = "阈值"
            Label_name_OS_WarnDelay.Text = "延时值"
            Label_name_OS_WarnReturn.Text = "返回值"
            CheckBox_OS_Shutdown.Text = "超速停机"
            Label_name_OS_Shutdown.Text = "阈值"
            Label_name_OS_ShutdownDelay.Text = "延时值"
            GroupBox_lostSpeed.Text = "速度信号丢失"
            Label_name_lostSpeed.Text = "动作"
            Label_name_lostSpeedDelay.Text = "延时值"
            GroupBox_overShoot.Text = "超速过冲"
            Label_name_overShoot.Text = "阈值"
            Label_note_overShoot.Text = "注:在安全延时期间的超速过冲阈值"
            Label_name_overShootDelay.Text = "延时值"
        ElseIf Define.InitValue(1) = 2 Then
            CheckBox_US_Shutdown.Text = "欠速停机"
            Label_name_US_Shutdown.Text = "阈值"
            Label_name_US_ShutdownDelay.Text = "延时值"
            CheckBox_US_Warn.Text = "欠速警告"
            Label_name_US_Warn.Text = "阈值"
            Label_name_US_WarnDelay.Text = "延时值"
            Label_name_US_WarnReturn.Text = "返回值"
            CheckBox_OS_Warn.Text = "超速警告"
            Label_name_OS_Warn.Text = "阈值"
            Label_name_OS_WarnDelay.Text = "延时值"
            Label_name_OS_WarnReturn.Text = "返回值"
            CheckBox_OS_Shutdown.Text = "超速停机"
            Label_name_OS_Shutdown.Text = "阈值"
            Label_name_OS_ShutdownDelay.Text = "延时值"
            GroupBox_lostSpeed.Text = "速度信号丢失"
            Label_name_lostSpeed.Text = "动作"
            Label_name_lostSpeedDelay.Text = "延时值"
            GroupBox_overShoot.Text = "超速过冲"
            Label_name_overShoot.Text = "阈值"
            Label_note_overShoot.Text = "注:在安全延时期间的超速过冲阈值"
            Label_name_overShootDelay.Text = "延时值"
        Else
            CheckBox_US_Warn.Text = "Under Speed Warn"
            Label_name_US_Warn.Text = "Set Value"
            Label_name_US_WarnDelay.Text = "Delay"
            Label_name_US_WarnReturn.Text = "Return"
            CheckBox_US_Shutdown.Text = "Under Speed Shutdown"
            Label_name_US_Shutdown.Text = "Set Value"
            Label_name_US_ShutdownDelay.Text = "Delay"
            CheckBox_OS_Warn.Text = "Over Speed Warn"
            Label_name_OS_Warn.Text = "Set Value"
            Label_name_OS_WarnDelay.Text = "Delay"
            Label_name_OS_WarnReturn.Text = "Return"
            CheckBox_OS_Shutdown.Text = "Over Speed Shutdown"
            Label_name_OS_Shutdown.Text = "Set Value"
            Label_name_OS_ShutdownDelay.Text = "Delay"
            GroupBox_lostSpeed.Text = "Loss Of Speed"
            Label_name_lostSpeed.Text = "Action"
            Label_name_lostSpeedDelay.Text = "Delay"
            GroupBox_overShoot.Text = "OverShoot"
            Label_name_overShoot.Text = "Set Value"
            Label_note_overShoot.Text = "Remark: OverSpeed overshoot during safety timer"
            Label_name_overShootDelay.Text = "Delay"
        End If
    End Sub

    '读取数据
    Private Sub ReadValue()
        ' Setting TrackBar.Value raises ValueChanged only on a real change, and that runs
        ' TrackBarNum_Scroll to sync the paired NumericUpDown. A stored value outside a control's
        ' Minimum to Maximum throws, so the catch reports it and every control after the failing
        ' line keeps its old value.
        Try
            ' CBool turns any nonzero slot into True. Changing Checked raises the CheckedChanged
            ' handlers below, so the panels follow the loaded flags.
            CheckBox_US_Shutdown.Checked = CBool(Define.IndataConfig(57))
            TrackBar_US_Shutdown.Value = Define.IndataConfig(58)
            TrackBar_US_ShutdownDelay.Value = Define.IndataConfig(59)

            CheckBox_US_Warn.Checked = CBool(Define.IndataConfig(60))
            TrackBar_US_Warn.Value = Define.IndataConfig(61)
            TrackBar_US_WarnReturn.Value = Define.IndataConfig(62)
            TrackBar_US_WarnDelay.Value = Define.IndataConfig(63)

            CheckBox_OS_Warn.Checked = CBool(Define.IndataConfig(64))
            TrackBar_OS_Warn.Value = Define.IndataConfig(65)
            TrackBar_OS_WarnReturn.Value = Define.IndataConfig(66)
            TrackBar_OS_WarnDelay.Value = Define.IndataConfig(67)

            CheckBox_OS_Shutdown.Checked = CBool(Define.IndataConfig(68))
            TrackBar_OS_Shutdown.Value = Define.IndataConfig(69)
            TrackBar_OS_ShutdownDelay.Value = Define.IndataConfig(70)

            ' A stored action of 1 selects index 0 and 2 selects index 1. A stored 0 gives -1,
            ' which clears the selection, and a value past the item count throws into the catch.
            ComboBox_lostSpeed.SelectedIndex = Define.IndataConfig(72) - 1

            TrackBar_lostSpeedDelay.Value = Define.IndataConfig(71)

            ' The overshoot percentage has no trackbar, so it goes straight into its
            ' NumericUpDown.
            NumericUpDown_overShoot.Value = CInt(Define.IndataConfig(73))

            TrackBar_overShootDelay.Value = Define.IndataConfig(74)

            ' These labels are rebuilt here because the ValueChanged handlers do not fire when a
            ' loaded value equals the current one. For example, slot 23 = 1500 and a threshold of
            ' 110 give 1500 * 110 / 100 = 1650, shown as "110%(1650r/min)", with Format "0"
            ' rounding to a whole number.
            Label_value_OS_Shutdown.Text = TrackBar_OS_Shutdown.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_Shutdown.Value / 100, "0") & "r/min)"
            ' Delay labels come from Common.DisTime with the raw trackbar value and a second
            ' argument of 1.
            Label_value_OS_ShutdownDelay.Text = Common.DisTime(TrackBar_OS_ShutdownDelay.Value, 1)
            Label_value_US_Shutdown.Text = TrackBar_US_Shutdown.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_Shutdown.Value / 100, "0") & "r/min)"
            Label_value_US_ShutdownDelay.Text = Common.DisTime(TrackBar_US_ShutdownDelay.Value, 1)
            Label_value_OS_Warn.Text = TrackBar_OS_Warn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_Warn.Value / 100, "0") & "r/min)"
            Label_value_OS_WarnReturn.Text = TrackBar_OS_WarnReturn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_WarnReturn.Value / 100, "0") & "r/min)"
            Label_value_OS_WarnDelay.Text = Common.DisTime(TrackBar_OS_WarnDelay.Value, 1)
            Label_value_US_Warn.Text = TrackBar_US_Warn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_Warn.Value / 100, "0") & "r/min)"
            Label_value_US_WarnReturn.Text = TrackBar_US_WarnReturn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_WarnReturn.Value / 100, "0") & "r/min)"
            Label_value_US_WarnDelay.Text = Common.DisTime(TrackBar_US_WarnDelay.Value, 1)

            Label_value_lostSpeedDelay.Text = Common.DisTime(TrackBar_lostSpeedDelay.Value, 1)
            Label_value_overShootDelay.Text = Common.DisTime(TrackBar_overShootDelay.Value, 1)
            ' The overshoot label depends on the over-speed shutdown threshold and slot 23 as well
            ' as its own value, so it is refreshed directly in case no ValueChanged event fired.
            MultiNumericUpDown_ValueChanged(NumericUpDown_overShoot, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(Text & "   " & Common.Info(ParaSet.info_Text.读取配置数据错误))
        End Try

    End Sub

    '将速度换算为百分比
    Private Sub TrackBarNum_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_OS_Shutdown.ValueChanged, TrackBar_OS_ShutdownDelay.ValueChanged, _
    TrackBar_US_Shutdown.ValueChanged, TrackBar_US_ShutdownDelay.ValueChanged, _
    TrackBar_OS_Warn.ValueChanged, TrackBar_OS_WarnReturn.ValueChanged, TrackBar_OS_WarnDelay.ValueChanged, _
    TrackBar_US_Warn.ValueChanged, TrackBar_US_WarnReturn.ValueChanged, TrackBar_US_WarnDelay.ValueChanged, _
    TrackBar_lostSpeedDelay.ValueChanged, TrackBar_overShootDelay.ValueChanged

        ' One handler serves all the trackbars and picks the branch by control name. Setting the
        ' paired NumericUpDown raises its ValueChanged, which writes the same value back to the
        ' trackbar. The pair does not loop because an unchanged Value raises no event, but the
        ' NumericUpDown range must cover the trackbar range or the assignment throws.
        Dim lastvalue As TrackBar = sender

        Select Case lastvalue.Name
            Case TrackBar_OS_Shutdown.Name
                NumericUpDown_OS_Shutdown.Value = TrackBar_OS_Shutdown.Value
                Label_value_OS_Shutdown.Text = TrackBar_OS_Shutdown.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_Shutdown.Value / 100, "0") & "r/min)"
                ' The overshoot speed is added on top of the over-speed shutdown speed, so moving
                ' this threshold must also refresh the overshoot label.
                MultiNumericUpDown_ValueChanged(NumericUpDown_overShoot, EventArgs.Empty)

            Case TrackBar_OS_ShutdownDelay.Name
                NumericUpDown_OS_ShutdownDelay.Value = TrackBar_OS_ShutdownDelay.Value
                Label_value_OS_ShutdownDelay.Text = Common.DisTime(TrackBar_OS_ShutdownDelay.Value, 1)

            Case TrackBar_US_Shutdown.Name
                NumericUpDown_US_Shutdown.Value = TrackBar_US_Shutdown.Value
                Label_value_US_Shutdown.Text = TrackBar_US_Shutdown.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_Shutdown.Value / 100, "0") & "r/min)"

            Case TrackBar_US_ShutdownDelay.Name
                NumericUpDown_US_ShutdownDelay.Value = TrackBar_US_ShutdownDelay.Value
                Label_value_US_ShutdownDelay.Text = Common.DisTime(TrackBar_US_ShutdownDelay.Value, 1)

            Case TrackBar_OS_Warn.Name
                NumericUpDown_OS_Warn.Value = TrackBar_OS_Warn.Value
                Label_value_OS_Warn.Text = TrackBar_OS_Warn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_Warn.Value / 100, "0") & "r/min)"

            Case TrackBar_OS_WarnReturn.Name
                NumericUpDown_OS_WarnReturn.Value = TrackBar_OS_WarnReturn.Value
                Label_value_OS_WarnReturn.Text = TrackBar_OS_WarnReturn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_OS_WarnReturn.Value / 100, "0") & "r/min)"

            Case TrackBar_OS_WarnDelay.Name
                NumericUpDown_OS_WarnDelay.Value = TrackBar_OS_WarnDelay.Value
                Label_value_OS_WarnDelay.Text = Common.DisTime(TrackBar_OS_WarnDelay.Value, 1)

            Case TrackBar_US_Warn.Name
                NumericUpDown_US_Warn.Value = TrackBar_US_Warn.Value
                Label_value_US_Warn.Text = TrackBar_US_Warn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_Warn.Value / 100, "0") & "r/min)"

            Case TrackBar_US_WarnReturn.Name
                NumericUpDown_US_WarnReturn.Value = TrackBar_US_WarnReturn.Value
                Label_value_US_WarnReturn.Text = TrackBar_US_WarnReturn.Value & "%(" & Format(Val(Define.IndataConfig(23)) * TrackBar_US_WarnReturn.Value / 100, "0") & "r/min)"

            Case TrackBar_US_WarnDelay.Name
                NumericUpDown_US_WarnDelay.Value = TrackBar_US_WarnDelay.Value
                Label_value_US_WarnDelay.Text = Common.DisTime(TrackBar_US_WarnDelay.Value, 1)

            Case TrackBar_lostSpeedDelay.Name
                NumericUpDown_lostSpeedDelay.Value = TrackBar_lostSpeedDelay.Value
                Label_value_lostSpeedDelay.Text = Common.DisTime(TrackBar_lostSpeedDelay.Value, 1)

            Case TrackBar_overShootDelay.Name
                NumericUpDown_overShootDelay.Value = TrackBar_overShootDelay.Value
                Label_value_overShootDelay.Text = Common.DisTime(TrackBar_overShootDelay.Value, 1)
        End Select

    End Sub

    ''' <summary>
    ''' This is the reverse half of the trackbar and NumericUpDown mirroring. Typing into a box
    ''' moves its trackbar, and TrackBarNum_Scroll then updates the label.
    ''' </summary>
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles NumericUpDown_OS_Shutdown.ValueChanged, NumericUpDown_OS_ShutdownDelay.ValueChanged, _
        NumericUpDown_US_Shutdown.ValueChanged, NumericUpDown_US_ShutdownDelay.ValueChanged, _
        NumericUpDown_OS_Warn.ValueChanged, NumericUpDown_OS_WarnReturn.ValueChanged, NumericUpDown_OS_WarnDelay.ValueChanged, _
        NumericUpDown_US_Warn.ValueChanged, NumericUpDown_US_WarnReturn.ValueChanged, NumericUpDown_US_WarnDelay.ValueChanged, _
        NumericUpDown_lostSpeedDelay.ValueChanged, NumericUpDown_overShoot.ValueChanged, NumericUpDown_overShootDelay.ValueChanged

        Dim lasValue As NumericUpDown = sender
        ' speedSet holds the over-speed shutdown speed in r/min, and overShootPercentSpeed holds
        ' the overshoot amount and then the total speed.
        Dim speedSet As UInteger
        Dim overShootPercentSpeed As UInteger

        Select Case lasValue.Name
            Case NumericUpDown_OS_Shutdown.Name
                ' The Decimal value converts implicitly to the trackbar's Integer, and a value
                ' outside the trackbar range throws here.
                TrackBar_OS_Shutdown.Value = NumericUpDown_OS_Shutdown.Value

            Case NumericUpDown_OS_ShutdownDelay.Name
                TrackBar_OS_ShutdownDelay.Value = NumericUpDown_OS_ShutdownDelay.Value

            Case NumericUpDown_US_Shutdown.Name
                TrackBar_US_Shutdown.Value = NumericUpDown_US_Shutdown.Value

            Case NumericUpDown_US_ShutdownDelay.Name
                TrackBar_US_ShutdownDelay.Value = NumericUpDown_US_ShutdownDelay.Value

            Case NumericUpDown_OS_Warn.Name
                TrackBar_OS_Warn.Value = NumericUpDown_OS_Warn.Value

            Case NumericUpDown_OS_WarnReturn.Name
                TrackBar_OS_WarnReturn.Value = NumericUpDown_OS_WarnReturn.Value

            Case NumericUpDown_OS_WarnDelay.Name
                TrackBar_OS_WarnDelay.Value = NumericUpDown_OS_WarnDelay.Value

            Case NumericUpDown_US_Warn.Name
                TrackBar_US_Warn.Value = NumericUpDown_US_Warn.Value

            Case NumericUpDown_US_WarnReturn.Name
                TrackBar_US_WarnReturn.Value = NumericUpDown_US_WarnReturn.Value

            Case NumericUpDown_US_WarnDelay.Name
                TrackBar_US_WarnDelay.Value = NumericUpDown_US_WarnDelay.Value

            Case NumericUpDown_lostSpeedDelay.Name
                TrackBar_lostSpeedDelay.Value = NumericUpDown_lostSpeedDelay.Value

            ' Unlike the other boxes, overshoot has no trackbar to move and only refreshes its
            ' label.
            Case NumericUpDown_overShoot.Name
                ' For example, slot 23 = 1500 and a shutdown threshold of 110 give CUInt(1650) =
                ' 1650. An overshoot of 10 then adds CUInt(165) = 165, for a total of 1815 r/min.
                ' CUInt rounds to the nearest integer, and a negative result would throw
                ' OverflowException.
                speedSet = CUInt(Val(Define.IndataConfig(23)) * TrackBar_OS_Shutdown.Value / 100)
                overShootPercentSpeed = CUInt(speedSet * NumericUpDown_overShoot.Value / 100)
                '返回过冲速度
                overShootPercentSpeed = overShootPercentSpeed + speedSet

                ' This label is recomputed when the overshoot value changes, when the over-speed
                ' shutdown threshold moves, and after the values are read.
                Label_value_overShoot.Text = NumericUpDown_overShoot.Value & "%(" & Format(overShootPercentSpeed, "0") & "r/min)"

            ' The overshoot delay falls through to the same mirroring as the other delays, so its
            ' label is handled in TrackBarNum_Scroll.
            Case NumericUpDown_overShootDelay.Name
                TrackBar_overShootDelay.Value = NumericUpDown_overShootDelay.Value

        End Select
    End Sub
    '写入数据
    Public Sub WriteValue()
        ' This is public so code outside the form can store the current edits. The slot layout
        ' must match ReadValue exactly, because the two methods are each other's inverse.
        Try
            ' Checkbox states are stored as 1 or 0, which CBool in ReadValue turns back into True
            ' or False.
            Define.IndataConfig(57) = IIf(CheckBox_US_Shutdown.Checked, 1, 0)
            Define.IndataConfig(58) = TrackBar_US_Shutdown.Value
            Define.IndataConfig(59) = TrackBar_US_ShutdownDelay.Value

            Define.IndataConfig(60) = IIf(CheckBox_US_Warn.Checked, 1, 0)
            Define.IndataConfig(61) = TrackBar_US_Warn.Value
            Define.IndataConfig(62) = TrackBar_US_WarnReturn.Value
            Define.IndataConfig(63) = TrackBar_US_WarnDelay.Value

            Define.IndataConfig(64) = IIf(CheckBox_OS_Warn.Checked, 1, 0)
            Define.IndataConfig(65) = TrackBar_OS_Warn.Value
            Define.IndataConfig(66) = TrackBar_OS_WarnReturn.Value
            Define.IndataConfig(67) = TrackBar_OS_WarnDelay.Value

            Define.IndataConfig(68) = IIf(CheckBox_OS_Shutdown.Checked, 1, 0)
            Define.IndataConfig(69) = TrackBar_OS_Shutdown.Value
            Define.IndataConfig(70) = TrackBar_OS_ShutdownDelay.Value

            ' CUShort throws OverflowException for a negative or too-large value, and the catch
            ' then shows the full exception text. The slots before it have already been written by
            ' that point.
            Define.IndataConfig(71) = CUShort(TrackBar_lostSpeedDelay.Value)

            ' An empty selection (-1) is stored as 0, and ReadValue turns that back into -1.
            Define.IndataConfig(72) = CUShort(ComboBox_lostSpeed.SelectedIndex + 1)

            '过冲
            Define.IndataConfig(73) = Convert.ToUInt16(NumericUpDown_overShoot.Value)
            '过冲延时
            Define.IndataConfig(74) = CUShort(TrackBar_overShootDelay.Value)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The under-speed shutdown checkbox enables one panel. ReadValue setting Checked also runs
    ''' this, so the panel state follows the loaded config whenever the value changes.
    ''' </summary>
    Private Sub CheckBox_US_Shutdown_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_US_Shutdown.CheckedChanged
        If CheckBox_US_Shutdown.Checked Then
            Panel_US_Shutdown.Enabled = True
        Else
            Panel_US_Shutdown.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' A warning has both a threshold panel and a delay panel, so both are switched together.
    ''' </summary>
    Private Sub CheckBox_US_Warn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_US_Warn.CheckedChanged
        If CheckBox_US_Warn.Checked Then
            Panel_US_Warn.Enabled = True
            Panel_US_WarnDelay.Enabled = True
        Else
            Panel_US_Warn.Enabled = False
            Panel_US_WarnDelay.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the under-speed warning handler for the over-speed warning panels.
    ''' </summary>
    Private Sub CheckBox_OS_Warn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_OS_Warn.CheckedChanged
        If CheckBox_OS_Warn.Checked Then
            Panel_OS_Warn.Enabled = True
            Panel_OS_WarnDelay.Enabled = True
        Else
            Panel_OS_Warn.Enabled = False
            Panel_OS_WarnDelay.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The over-speed shutdown checkbox, like the under-speed shutdown one, gates a single panel.
    ''' </summary>
    Private Sub CheckBox_OS_Shutdown_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_OS_Shutdown.CheckedChanged
        If CheckBox_OS_Shutdown.Checked Then
            Panel_OS_Shutdown.Enabled = True
        Else
            Panel_OS_Shutdown.Enabled = False
        End If
    End Sub
End Class
